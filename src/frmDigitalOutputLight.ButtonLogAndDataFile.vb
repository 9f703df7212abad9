' Logs presses of the momentary buttons and keeps twelve text boxes in step with a line-based data
' file. LoadDataFile makes sure the folder and file exist, seeding a new file with the channel
' names. FillArrayList reads the file into the shared _readBuffer, which _fileValues then points
' at, and UpdateTextBox shows the slice for the current page. Pressing Enter in a box stores its
' text in _fileValues at the page offset, and UpdatList rewrites the whole file at once. Both
' paging methods compute that offset from _currentPage and _pageSize with the same formula, so
' each box edits the entry it shows.
Imports AdvancedHMIControls
Imports MfgControl.AdvancedHMI.Drivers
Imports System.IO

Partial Public Class frmDigitalOutputLight
    Inherits Form

    ''' <summary>
    ''' Holds one entry per file line at indices 0 to 180, 181 lines in all. FillArrayList refills
    ''' this array in place and returns it, so _fileValues is this same array, and a reload
    ''' overwrites any edits not yet saved.
    ''' </summary>
    Private _readBuffer(180) As String


#Region "FontForm"
    Private Sub WriteButtonLog(ByRef BoxName As String)
        Dim OutPut As String = My.Resources.LanguageResource.Relay
        Dim OutPut4 As String = My.Resources.LanguageResource.Digtal
        ' Button N sits at element N-1, matching the indexes used in the cases below.
        Dim AllButton As MomentaryButton() = New MomentaryButton() {MomentaryButton1, MomentaryButton2, MomentaryButton3, MomentaryButton4, MomentaryButton5, MomentaryButton6, MomentaryButton7, MomentaryButton8, MomentaryButton9, MomentaryButton10,
            MomentaryButton11, MomentaryButton12, MomentaryButton13, MomentaryButton14, MomentaryButton15, MomentaryButton16, MomentaryButton17, MomentaryButton18, MomentaryButton19, MomentaryButton20, MomentaryButton21, MomentaryButton22, MomentaryButton23, MomentaryButton24}
        ' Odd-numbered buttons log with the Relay resource text and even-numbered ones with the
        ' Digtal text. A name not listed here logs nothing.
        Select Case BoxName
            Case "MomentaryButton1"
                ' The number after the address's "Y" less one is logged, so "Y5" logs 4, the row's
                ' label; any other address form makes Convert.ToInt32 throw.
                WriteLogText(_comPortName, OutPut + " " + (Convert.ToInt32(AllButton(0).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton2"
                WriteLogText(_comPortName, OutPut4 + " " + (Convert.ToInt32(AllButton(1).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton3"
                WriteLogText(_comPortName, OutPut + " " + (Convert.ToInt32(AllButton(2).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton4"
                WriteLogText(_comPortName, OutPut4 + " " + (Convert.ToInt32(AllButton(3).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton5"
                WriteLogText(_comPortName, OutPut + " " + (Convert.ToInt32(AllButton(4).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton6"
                WriteLogText(_comPortName, OutPut4 + " " + (Convert.ToInt32(AllButton(5).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton7"
                WriteLogText(_comPortName, OutPut + " " + (Convert.ToInt32(AllButton(6).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton8"
                WriteLogText(_comPortName, OutPut4 + " " + (Convert.ToInt32(AllButton(7).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton9"
                WriteLogText(_comPortName, OutPut + " " + (Convert.ToInt32(AllButton(8).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton10"
                WriteLogText(_comPortName, OutPut4 + " " + (Convert.ToInt32(AllButton(9).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton11"
                WriteLogText(_comPortName, OutPut + " " + (Convert.ToInt32(AllButton(10).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton12"
                WriteLogText(_comPortName, OutPut4 + " " + (Convert.ToInt32(AllButton(11).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton13"
                WriteLogText(_comPortName, OutPut + " " + (Convert.ToInt32(AllButton(12).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton14"
                WriteLogText(_comPortName, OutPut4 + " " + (Convert.ToInt32(AllButton(13).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton15"
                WriteLogText(_comPortName, OutPut + " " + (Convert.ToInt32(AllButton(14).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton16"
                WriteLogText(_comPortName, OutPut4 + " " + (Convert.ToInt32(AllButton(15).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton17"
                WriteLogText(_comPortName, OutPut + " " + (Convert.ToInt32(AllButton(16).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton18"
                WriteLogText(_comPortName, OutPut4 + " " + (Convert.ToInt32(AllButton(17).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton19"
                WriteLogText(_comPortName, OutPut + " " + (Convert.ToInt32(AllButton(18).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton20"
                WriteLogText(_comPortName, OutPut4 + " " + (Convert.ToInt32(AllButton(19).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton21"
                WriteLogText(_comPortName, OutPut + " " + (Convert.ToInt32(AllButton(20).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton22"
                WriteLogText(_comPortName, OutPut4 + " " + (Convert.ToInt32(AllButton(21).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton23"
                WriteLogText(_comPortName, OutPut + " " + (Convert.ToInt32(AllButton(22).PLCAddressClick.Substring(1)) - 1).ToString + "")

            Case "MomentaryButton24"
                WriteLogText(_comPortName, OutPut4 + " " + (Convert.ToInt32(AllButton(23).PLCAddressClick.Substring(1)) - 1).ToString + "")

        End Select

    End Sub

#End Region
    Public Sub LoadDataFile()
        If Not System.IO.Directory.Exists(_dataFolder) Then
            ' The created folder is built from the current directory and two resource strings,
            ' while the existence checks use _dataFolder.
            CreatFolder(System.IO.Directory.GetCurrentDirectory + My.Resources.LanguageResource.Digit_Value, My.Resources.LanguageResource.Dout)
        End If
        ' An existing file is loaded as it is; otherwise it is first seeded with one line per
        ' channel name.
        If System.IO.File.Exists(_dataFolder + _connectionStatus2) Then


            _fileValues = FillArrayList(_dataFolder)
            UpdateTextBox()
        Else
            Dim fileCa As System.IO.StreamWriter
            ' Opening in append mode (True) creates the file when it is missing.
            fileCa = My.Computer.FileSystem.OpenTextFileWriter(_dataFolder + _connectionStatus2, True)
            For i As Integer = 0 To _channelNames.Length - 1
                fileCa.WriteLine(_channelNames(i))
            Next
            ' The writer is closed before FillArrayList opens the same file for reading.
            fileCa.Close()
            _fileValues = FillArrayList(_dataFolder)
            UpdateTextBox()

        End If

    End Sub

    Public Sub CreatFolder(ByVal path As String, ByVal Name As String)
        System.IO.Directory.CreateDirectory(path + Name)

    End Sub

    ''' <summary>
    ''' The parameter holds the folder; _connectionStatus2 is appended to it to form the file path.
    ''' </summary>
    Public Function FillArrayList(file As String) As Array
        Try
            Using objReader As New System.IO.StreamReader(file + _connectionStatus2)
                ' Always reads 181 lines. Past the end of the file ReadLine returns Nothing, so a
                ' 24-line file leaves entries 24 to 180 as Nothing, and lines after the 181st are
                ' ignored.
                For i As Integer = 0 To _readBuffer.Length - 1
                    _readBuffer(i) = objReader.ReadLine
                Next
            End Using
        Catch ex As IO.IOException

        End Try

        Return _readBuffer

    End Function

    ''' <summary>
    ''' Empties all twelve boxes and resets to white the background that OnValueBoxKeyPress turns
    ''' green.
    ''' </summary>
    Public Sub ClearTextBox()
        Dim TextAll() As TextBox = {TextBox100, TextBox101, TextBox102, TextBox103, TextBox104, TextBox105, TextBox106, TextBox107, TextBox108, TextBox109, TextBox110, TextBox111}
        For i As Integer = 0 To TextAll.Length - 1
            TextAll(i).Text = ""
            TextAll(i).BackColor = Color.White
        Next
    End Sub
    Public Sub UpdateTextBox()
        ' Num is the first file index on the page. With page 2 and size 12 it is 24 - 12 = 12, so
        ' TextBox100 shows entry 12 and TextBox111 shows entry 23.
        Dim Num As Integer = _currentPage * _pageSize - _pageSize
        Dim v As Integer = _readBuffer.Length
        Dim TextAll() As TextBox = {TextBox100, TextBox101, TextBox102, TextBox103, TextBox104, TextBox105, TextBox106, TextBox107, TextBox108, TextBox109, TextBox110, TextBox111}
        ' The order of TextAll must match the offsets 0 to 11 used in UpdatList.
        For i As Integer = 0 To TextAll.Length - 1

            ' A box whose index falls past the end of the array keeps its earlier text instead of
            ' being cleared.
            If _fileValues.Length > i + Num Then
                TextAll(i).Text = _fileValues(i + Num)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Adds value as a new line at the end of the file. When the file is missing it is created
    ''' first, and after that both branches append in the same way.
    ''' </summary>
    Public Sub GenerateActivateTextFile(ByVal Path As String, ByVal value As String)
        If Not System.IO.File.Exists(Path + _connectionStatus2) Then
            ' Dispose releases the handle from File.Create so the writer below can open the file.
            System.IO.File.Create(Path + _connectionStatus2).Dispose()

            Dim tenderFile As System.IO.StreamWriter
            tenderFile = My.Computer.FileSystem.OpenTextFileWriter(Path + _connectionStatus2, True)
            tenderFile.WriteLine(value)
            tenderFile.Close()
        Else
            Dim tenderFile As System.IO.StreamWriter
            tenderFile = My.Computer.FileSystem.OpenTextFileWriter(Path + _connectionStatus2, True)
            tenderFile.WriteLine(value)
            tenderFile.Close()
        End If
    End Sub

    Private Sub OnValueBoxKeyPress(ByVal sender As Object,
   ByVal e As System.Windows.Forms.KeyPressEventArgs
   ) Handles TextBox108.KeyPress, TextBox100.KeyPress, TextBox101.KeyPress, TextBox102.KeyPress, TextBox103.KeyPress, TextBox109.KeyPress, TextBox111.KeyPress, TextBox110.KeyPress, TextBox104.KeyPress, TextBox105.KeyPress, TextBox106.KeyPress, TextBox107.KeyPress

        ' Only Enter commits the text; other keys just edit the box.
        If e.KeyChar = ChrW(Keys.Return) Then
            Dim _box As TextBox = DirectCast(sender, TextBox)
            UpdatList(_box.Name, _box.Text)
            ' Green marks a committed box until ClearTextBox resets it.
            _box.BackColor = Color.Green

        End If
    End Sub
    Public Sub UpdatList(name As String, Text As String)
        ' Uses the same offset as UpdateTextBox, so box k changes entry Num + k, the one it shows.
        ' An index past the array's last element throws.
        Dim Num As Integer = _currentPage * _pageSize - _pageSize
        Dim v As Integer = _readBuffer.Length

        Select Case name
            Case "TextBox100"
                _fileValues(Num) = Text
            Case "TextBox101"
                _fileValues(Num + 1) = Text
            Case "TextBox102"
                _fileValues(Num + 2) = Text

            Case "TextBox103"
                _fileValues(Num + 3) = Text

            Case "TextBox104"
                _fileValues(Num + 4) = Text
            Case "TextBox105"
                _fileValues(Num + 5) = Text

            Case "TextBox106"
                _fileValues(Num + 6) = Text

            Case "TextBox107"
                _fileValues(Num + 7) = Text

            Case "TextBox108"
                _fileValues(Num + 8) = Text

            Case "TextBox109"

                _fileValues(Num + 9) = Text
            Case "TextBox110"
                _fileValues(Num + 10) = Text

            Case "TextBox111"
                _fileValues(Num + 11) = Text

        End Select

        ' The file is emptied and then written with one line per array entry. After a load from
        ' _readBuffer that is 181 lines, whatever the file's length was before.
        System.IO.File.WriteAllText(_dataFolder + _connectionStatus2, "")
        System.IO.File.WriteAllLines(_dataFolder + _connectionStatus2, _fileValues)


    End Sub
    Private Sub OnSplashTick(sender As Object, e As EventArgs) Handles btnBackToHome.Click

        ' Clicking the back-to-home button sets Splash.timer to zero.
        Splash.timer = 0
    End Sub
End Class
