' Keeps a list of output names in a text file inside the _comPortName folder, shows it one page at
' a time in twelve text boxes, and writes a log entry when one of twenty-four momentary buttons is
' pressed. LoadOrCreateValues is the entry point. It seeds the file with the column headers when
' the file is missing, reads it into the _fileLines array through FillArrayList, and fills the
' boxes through UpdateTextBox. Pressing Enter in a box stores its text in that box's slot on the
' current page, then UpdatList rewrites the whole file from the array. UpdateTextBox and UpdatList
' both compute the page offset from SelectedPage and ItemsPerPage, so an edit lands in the slot
' that was shown only while those two values are unchanged between display and edit.
Imports System.IO
Imports Microsoft.Win32
Imports MfgControl.AdvancedHMI.Drivers
Imports System.Text
Imports System.Management

Partial Public Class frmDigitalOutput
    Inherits Form

    ''' <summary>
    ''' Matches the button name against twenty-four lookup strings, each tied to one MomentaryButton
    ''' by position. Buttons at even positions get the DoubleWord0x5B3 prefix and buttons at odd
    ''' positions get the DoubleWord0x3E1B prefix. The logged number is PLCAddressClick parsed as an
    ''' integer minus one, so an address of "17" is logged as 16. A non-numeric address makes
    ''' Convert.ToInt32 throw, and a name that matches no case logs nothing.
    ''' </summary>
    Private Sub LogButtonPress(ByRef buttonName As String)
        Dim DoubleWord0x5B3, DoubleWord0x3E1B As String
        DoubleWord0x5B3 = StringTable.GetString(&H70E4)
        DoubleWord0x3E1B = StringTable.GetString(&H710C)
        ' The array order fixes which button each Case reads: the first Case uses element 0 and
        ' the last uses element 23.
        Dim vMomen() As AdvancedHMIControls.MomentaryButton = {MomentaryButton1, MomentaryButton2, MomentaryButton3, MomentaryButton4, MomentaryButton5, MomentaryButton6, MomentaryButton7, MomentaryButton8, MomentaryButton9, MomentaryButton10, MomentaryButton11, MomentaryButton12, MomentaryButton13, MomentaryButton14, MomentaryButton15, MomentaryButton16, MomentaryButton17, MomentaryButton18, MomentaryButton19, MomentaryButton20, MomentaryButton21, MomentaryButton22, MomentaryButton23, MomentaryButton24}
        Select Case buttonName
            Case StringTable.GetString(&H684E)
                WriteLogText(_ipAddress, DoubleWord0x5B3 & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(0).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H687E)
                WriteLogText(_ipAddress, DoubleWord0x3E1B & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(1).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H68C8)
                WriteLogText(_ipAddress, DoubleWord0x5B3 & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(2).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H68F8)
                WriteLogText(_ipAddress, DoubleWord0x3E1B & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(3).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H692E)
                WriteLogText(_ipAddress, DoubleWord0x5B3 & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(4).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H695E)
                WriteLogText(_ipAddress, DoubleWord0x3E1B & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(5).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6994)
                WriteLogText(_ipAddress, DoubleWord0x5B3 & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(6).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H69C4)
                WriteLogText(_ipAddress, DoubleWord0x3E1B & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(7).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6C40)
                WriteLogText(_ipAddress, DoubleWord0x5B3 & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(8).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6C82)
                WriteLogText(_ipAddress, DoubleWord0x3E1B & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(9).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6CE0)
                WriteLogText(_ipAddress, DoubleWord0x5B3 & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(10).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6D24)
                WriteLogText(_ipAddress, DoubleWord0x3E1B & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(11).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6D72)
                WriteLogText(_ipAddress, DoubleWord0x5B3 & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(12).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6DB6)
                WriteLogText(_ipAddress, DoubleWord0x3E1B & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(13).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6E18)
                WriteLogText(_ipAddress, DoubleWord0x5B3 & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(14).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6E5C)
                WriteLogText(_ipAddress, DoubleWord0x3E1B & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(15).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H66E2)
                WriteLogText(_ipAddress, DoubleWord0x5B3 & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(16).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6722)
                WriteLogText(_ipAddress, DoubleWord0x3E1B & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(17).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H69FA)
                WriteLogText(_ipAddress, DoubleWord0x5B3 & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(18).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6A2C)
                WriteLogText(_ipAddress, DoubleWord0x3E1B & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(19).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6B9A)
                WriteLogText(_ipAddress, DoubleWord0x5B3 & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(20).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6BDE)
                WriteLogText(_ipAddress, DoubleWord0x3E1B & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(21).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6AE2)
                WriteLogText(_ipAddress, DoubleWord0x5B3 & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(22).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))
            Case StringTable.GetString(&H6B26)
                WriteLogText(_ipAddress, DoubleWord0x3E1B & StringTable.GetString(&H7132) & (Convert.ToInt32(vMomen(23).PLCAddressClick) - 1).ToString() & StringTable.GetString(&H713A))

        End Select
    End Sub
    Public Sub LoadOrCreateValues()
        ' The check is on _comPortName, but the folder it creates is built from the current
        ' directory and two lookup strings, so creating it satisfies the check only when the two
        ' paths are the same.
        If (Not System.IO.Directory.Exists(_comPortName)) Then
            CreatFolder(System.IO.Directory.GetCurrentDirectory & StringTable.GetString(&HF2A), StringTable.GetString(&H326E))
        End If
        If (File.Exists(_comPortName & _defaultLabel)) Then
            _outputNames = FillArrayList(_comPortName)
            UpdateTextBox()
        Else
            ' OpenTextFileWriter with append set to True creates the file here and writes one
            ' column header per line, so a fresh file holds exactly the headers in _columnHeaders
            ' order.
            Dim sw As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(_comPortName & _defaultLabel, True)
            For i = 0 To _columnHeaders.Length - 1
                sw.WriteLine(_columnHeaders(i))
            Next
            sw.Close()
            ' Both branches end the same way: the array read back from the file becomes
            ' _outputNames, and the boxes are refreshed from it.
            _outputNames = FillArrayList(_comPortName)
            UpdateTextBox()
        End If
    End Sub
    Public Sub CreatFolder(path As String, Name As String)
        System.IO.Directory.CreateDirectory(path & Name)
    End Sub
    ''' <summary>
    ''' The parameter is a folder prefix, and the path read is that prefix joined with
    ''' _defaultLabel. It reads exactly _fileLines.Length lines into the existing array. If the file
    ''' has fewer lines, ReadLine returns Nothing for the rest and overwrites those slots, and any
    ''' extra lines are ignored.
    ''' </summary>
    Public Function FillArrayList(file As String) As Array
        Try
            Using sr As New StreamReader(file & _defaultLabel)
                For i = 0 To _fileLines.Length - 1
                    _fileLines(i) = sr.ReadLine
                Next
            End Using
        Catch ex As IOException
        End Try
        ' Returns the _fileLines field itself, not a new array.
        Return _fileLines
    End Function
    ''' <summary>
    ''' Resets all twelve boxes, including the green background that marks an entry saved with
    ''' Enter.
    ''' </summary>
    Public Sub ClearTextBox()
        Dim vTxtbx() As TextBox = {TextBox100, TextBox101, TextBox102, TextBox103, TextBox104, TextBox105, TextBox106, TextBox107, TextBox108, TextBox109, TextBox110, TextBox111}
        For i = 0 To vTxtbx.Length - 1
            vTxtbx(i).Text = ""
            vTxtbx(i).BackColor = Color.White
        Next
    End Sub
    Public Sub UpdateTextBox()
        ' tempcounter is the index of the first item on the current page, (SelectedPage - 1) *
        ' ItemsPerPage. With page 2 and 12 items per page it is 12, so TextBox100 shows item 12
        ' and TextBox111 shows item 23.
        Dim tempcounter As Integer = SelectedPage * ItemsPerPage - ItemsPerPage
        Dim lenghtArraylist As Integer = _fileLines.Length
        Dim vTxtbx() As TextBox = {TextBox100, TextBox101, TextBox102, TextBox103, TextBox104, TextBox105, TextBox106, TextBox107, TextBox108, TextBox109, TextBox110, TextBox111}
        For i = 0 To vTxtbx.Length - 1
            ' A box is written only when its index is below Length. Other boxes keep whatever
            ' text they had, and ClearTextBox resets them.
            If _outputNames.Length > i + tempcounter Then
                vTxtbx(i).Text = _outputNames(i + tempcounter)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Appends value as a new line to the file at Path joined with _defaultLabel. When the file is
    ''' missing it is first created empty and then opened for append, so in both cases the value
    ''' ends up as the last line.
    ''' </summary>
    Public Sub GenerateActivateTextFile(Path As String, value As String)
        If File.Exists(Path & _defaultLabel) = False Then
            Dim myFile As System.IO.FileStream
            myFile = System.IO.File.Create(Path & _defaultLabel)
            myFile.Dispose()
            Dim sw As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path & _defaultLabel, True)
            sw.WriteLine(value)
            sw.Close()
        Else
            Dim sw As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path & _defaultLabel, True)
            sw.WriteLine(value)
            sw.Close()
        End If
    End Sub
    Private Sub TextBoxKeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox108.KeyPress, TextBox110.KeyPress, TextBox111.KeyPress, TextBox109.KeyPress, TextBox107.KeyPress, TextBox106.KeyPress, TextBox105.KeyPress, TextBox104.KeyPress, TextBox103.KeyPress, TextBox102.KeyPress, TextBox101.KeyPress, TextBox100.KeyPress
        ' Only Enter commits an edit, and other keys type normally. The sender's Name picks the
        ' slot in UpdatList, and the green background marks the box as saved until ClearTextBox
        ' resets it.
        If e.KeyChar = ChrW(Keys.Enter) Then
            Dim demotextbox As TextBox = DirectCast(sender, TextBox)
            UpdatList(demotextbox.Name, demotextbox.Text)
            demotextbox.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Maps a box name to its position 0 to 11 on the page, adds the page offset, and stores the
    ''' text at that index. For example, page 3 with 12 items per page gives an offset of 24, so the
    ''' fourth Case writes index 27. An index past the end of _outputNames throws.
    ''' </summary>
    Public Sub UpdatList(name As String, Text As String)
        Dim tempcounter As Integer = SelectedPage * ItemsPerPage - ItemsPerPage
        Dim lenghtArraylist As Integer = _fileLines.Length
        ' Each Case string has to be the Name of the box whose position in UpdateTextBox's array
        ' matches its offset here. Otherwise an edit is saved under a different item than the one
        ' on screen.
        Select Case name
            Case StringTable.GetString(&H6106)
                _outputNames(tempcounter) = Text
            Case StringTable.GetString(&H611E)
                _outputNames(tempcounter + 1) = Text
            Case StringTable.GetString(&H603C)
                _outputNames(tempcounter + 2) = Text
            Case StringTable.GetString(&H606E)
                _outputNames(tempcounter + 3) = Text
            Case StringTable.GetString(&H60A0)
                _outputNames(tempcounter + 4) = Text
            Case StringTable.GetString(&H616A)
                _outputNames(tempcounter + 5) = Text
            Case StringTable.GetString(&H62C0)
                _outputNames(tempcounter + 6) = Text
            Case StringTable.GetString(&H628E)
                _outputNames(tempcounter + 7) = Text
            Case StringTable.GetString(&H62F2)
                _outputNames(tempcounter + 8) = Text
            Case StringTable.GetString(&H6326)
                _outputNames(tempcounter + 9) = Text
            Case StringTable.GetString(&H635A)
                _outputNames(tempcounter + 10) = Text
            Case StringTable.GetString(&H638E)
                _outputNames(tempcounter + 11) = Text

        End Select
        ' The file is emptied and then rewritten from the whole array, one element per line. A
        ' name that matched no Case still rewrites the file, with its contents unchanged. The line
        ' order stays the slot order that FillArrayList reads back.
        File.WriteAllText(_comPortName & _defaultLabel, "")
        File.WriteAllLines(_comPortName & _defaultLabel, _outputNames)
    End Sub

End Class
