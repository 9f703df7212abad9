' Drives three parts of the digital-input form: the sixteen input status labels, a blinking
' connection icon, and two text files. AnalizePer16BitsForDI turns two 16-character bit strings
' into label texts. The Modbus connection and data events arm a small state machine in the shared
' fields ConnectionStage, ConnectionState, BlinkStep and ReconnectPending, and ConnectionTimer
' steps through it to swap icon images. Editable values flow from the data file into FileValues
' and DisplayValues, onto a page of sixteen text boxes selected by _currentPage and PageSize, and
' back to the file whenever Enter is pressed in a box. A separate log file gets timestamped lines
' appended to it.
Imports System.IO
Imports MfgControl.AdvancedHMI.Drivers.Common
Imports App.Images
Partial Public Class frmDigitalInputLight
    Inherits System.Windows.Forms.Form

#Region "V1.16 Update"


    ''' <summary>
    ''' Character i of both strings drives Labels_Array(i), and the array runs from Label115 down,
    ''' so character 0 sets Label115 and character 15 sets Label100. Each input's label comes from
    ''' an Inv/EN bit pair: 0/0 gives "No Connect", 1/0 gives "ON", and 0/1 or 1/1 gives "OFF".
    ''' </summary>
    Public Sub AnalizePer16BitsForDI(ByVal ValueForEN_And_DIS As String, ByVal ValueForInv As String)
        ' The labels are listed in descending order, so index 0 is Label115; the text boxes
        ' further down use ascending order instead.
        Dim Labels_Array() As Label = {Label115, Label114, Label113, Label112, Label111, Label110, Label109, Label108, Label107, Label106, Label105, Label104, Label103, Label102, Label101, Label100} 'get the labels array
        'this part is for the digital inputs ******************************************************************************************************************
        Try
            ' The loop length comes from ValueForEN_And_DIS alone. If ValueForInv is shorter, or
            ' either string has more than 16 characters, the first bad index throws into the empty
            ' Catch. Because the loop runs from the highest index down, one bad index leaves every
            ' label unchanged. Characters other than "0" or "1" leave that label as it was.
            For i As Integer = (ValueForEN_And_DIS.Length - 1) To 0 Step -1 'go through every input
                If ValueForInv(i) = "0" And ValueForEN_And_DIS(i) = "0" Then
                    Labels_Array(i).Text = "No Connect"
                ElseIf ValueForInv(i) = "0" And ValueForEN_And_DIS(i) = "1" Then
                    Labels_Array(i).Text = "OFF"
                ElseIf ValueForInv(i) = "1" And ValueForEN_And_DIS(i) = "0" Then
                    Labels_Array(i).Text = "ON"
                ElseIf ValueForInv(i) = "1" And ValueForEN_And_DIS(i) = "1" Then
                    Labels_Array(i).Text = "OFF"
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The event only acts while ConnectionStage is 0, so repeated events before the timer has
    ''' finished a blink are ignored.
    ''' </summary>
    Private Sub OnPlcCommStarted(ByVal sender As Object, ByVal e As PlcComEventArgs) Handles ModbusRTU.ConnectionEstablished, ModbusTCP_IP.ConnectionEstablished

        If ConnectionStage = 0 Then
            ConnectionState = "Desconectado"
            ConnectionStage = 1
        End If

    End Sub
    ''' <summary>
    ''' This handler runs on every DataReceived event, so each batch of data that arrives while idle
    ''' starts a new two-tick blink of the connection icon.
    ''' </summary>
    Private Sub OnPlcCommRestarted(ByVal sender As Object, ByVal e As PlcComEventArgs) Handles ModbusRTU.DataReceived, ModbusTCP_IP.DataReceived

        If ConnectionStage = 0 Then
            ConnectionState = "Desconectado"
            ConnectionStage = 1
        End If

    End Sub

    ''' <summary>
    ''' Each full blink takes two ticks. On the first tick after an event, BlinkStep becomes 1 and
    ''' the Connect image is shown. On the second tick, BlinkStep becomes 2: the icon goes back to
    ''' BitmapResource10, everything resets, and the state moves to "Conectando" with
    ''' ReconnectPending set.
    ''' </summary>
    Private Sub OnConnectTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectionTimer.Tick

        If ConnectionState = "Desconectado" Then
            If ConnectionStage = 1 Then
                BlinkStep = BlinkStep + 1
                ' BlinkStep only counts up to 2 before it is reset to 0, so it alternates between
                ' the two images.
                If BlinkStep = 1 Then
                    imgConnect.Image = ImageResources.Connect
                ElseIf BlinkStep = 2 Then
                    imgConnect.Image = ImageResources.BitmapResource10()
                    BlinkStep = 0
                    ' Setting ConnectionStage back to 0 lets the next ConnectionEstablished or
                    ' DataReceived event start another blink.
                    ConnectionStage = 0
                    ConnectionState = "Conectando"
                    ReconnectPending = 1
                End If
            End If
        Else
            ' This branch runs once after each blink. It clears ReconnectPending, so later ticks
            ' in "Conectando" do nothing until an event sets "Desconectado" again.
            If ConnectionState = "Conectando" Then
                If ReconnectPending = 1 Then
                    imgConnect.Image = ImageResources.BitmapResource10()
                    ReconnectPending = 0
                    ConnectionStage = 0
                End If
            End If

        End If
    End Sub

    '' *****************************************************************************************************************************************************************************************
    ' This function is to create a file
    '' *****************************************************************************************************************************************************************************************
    Public Sub GenerateLogFile(ByVal Path As String)
        ' Path is joined straight onto LogFileName, so it must end with a directory separator.
        If System.IO.Directory.Exists(Path) = False Then
            System.IO.Directory.CreateDirectory(Path) 'create a directory
        End If
        ' File.Create truncates an existing log to zero length. Dispose releases the handle at
        ' once so that WriteLogText can open the file afterwards.
        System.IO.File.Create(Path & LogFileName).Dispose() 'create a file
    End Sub

    '' *****************************************************************************************************************************************************************************************
    ' This function writes a file
    '' *****************************************************************************************************************************************************************************************
    Public Sub WriteLogText(ByVal Path As String, ByVal value As String)

        ' This refreshes the shared Timestamp field, which the next line reads.
        GetTimeAndDate() 'date ******************************************************************************************************************************************
        Dim LogFile As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path & LogFileName, True)
        ' The timestamp and the value are joined with no separator. For example, value "X" at
        ' 08:05:09 on 2 Mar 2024 gives "2024/03/02 08:05:09X".
        LogFile.WriteLine(Timestamp & value) 'write data to a file
        LogFile.Close()  'close the file
    End Sub

    '' *****************************************************************************************************************************************************************************************
    ' This function gets the date the Year Month Day Minutes Hour Second
    '' *****************************************************************************************************************************************************************************************
    Public Sub GetTimeAndDate()

        ' In a .NET custom format string, "/" and ":" are the culture's date and time separators,
        ' so the output can differ from slashes and colons on other locales.
        Timestamp = DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss") 'This function get's the date

    End Sub


    '' *****************************************************************************************************************************************************************************************
    ' Function to create the data file or load it when it exists
    '' *****************************************************************************************************************************************************************************************
    Public Sub LoadOrCreateDataFile()

        If System.IO.Directory.Exists(DataFolderPath) = False Then
            ' The folder is built as Log\Labels under the current working directory, while the
            ' file checks below use DataFolderPath.
            CreatFolder(System.IO.Directory.GetCurrentDirectory & "\Log\", "Labels") 'Creamos la carpeta de Labels para guardar cada text file
        End If
        ' Both branches end in the same way: the file is read into DisplayValues and the current
        ' page is shown. The Else branch first seeds a new file with one line per DefaultValues
        ' entry.
        If File.Exists(DataFolderPath & DataFileName) Then
            DisplayValues = FillArrayList(DataFolderPath)
            UpdateTextBox()
        Else
            'This part is to create a new file with the default values
            Dim dataFile As System.IO.StreamWriter
            ' Opening the writer in append mode creates the file here, because the check above
            ' found no file.
            dataFile = My.Computer.FileSystem.OpenTextFileWriter(DataFolderPath & DataFileName, True)
            For i As Integer = 0 To DefaultValues.Length - 1
                dataFile.WriteLine(DefaultValues(i))
            Next
            dataFile.Close()
            'end
            DisplayValues = FillArrayList(DataFolderPath)
            UpdateTextBox()

        End If

    End Sub

    '' *****************************************************************************************************************************************************************************************
    ' Funtion to create a folder
    '' *****************************************************************************************************************************************************************************************
    Public Sub CreatFolder(ByVal path As String, ByVal Name As String)
        System.IO.Directory.CreateDirectory(path & Name)
    End Sub

    '' *****************************************************************************************************************************************************************************************
    ' Funtion to fill an array
    '' *****************************************************************************************************************************************************************************************
    Public Function FillArrayList(ByVal file As String) As Array
        ' The IOException catch leaves FileValues with whatever it held before, or partly
        ' overwritten if reading failed midway. The method still returns it.
        Try
            'this part is to fill the array from the file
            Using str As New System.IO.StreamReader(file & DataFileName)
                ' Exactly FileValues.Length lines are read. If the file is shorter, ReadLine
                ' returns Nothing for the remaining entries; any extra lines are ignored.
                For i As Integer = 0 To FileValues.Length - 1 'read one line of the file for each entry of the array
                    FileValues(i) = str.ReadLine
                Next
            End Using
            ' end
        Catch ex As IOException

        End Try

        ' The method returns the FileValues array itself, not a new array, and the file parameter
        ' is a folder path that is joined to DataFileName.
        Return FileValues
    End Function

    '' *****************************************************************************************************************************************************************************************
    ' This function to clear the text on the Texts Box
    '' *****************************************************************************************************************************************************************************************
    Public Sub ClearTextBox()

        ' ClearTextBox resets the green background that SaveTextBoxOnEnter uses to mark a saved
        ' box.
        Dim TextBox() As TextBox = {TextBox100, TextBox101, TextBox102, TextBox103, TextBox104, TextBox105, TextBox106, TextBox107, TextBox108, TextBox109, TextBox110, TextBox111, TextBox112, TextBox113, TextBox114, TextBox115}

        For i As Integer = 0 To TextBox.Length - 1
            TextBox(i).Text = "" 'Clear the text on Text Box  
            TextBox(i).BackColor = Color.White
        Next

    End Sub

    '' *****************************************************************************************************************************************************************************************
    ' This function to update the Text boxes
    '' *****************************************************************************************************************************************************************************************
    Public Sub UpdateTextBox()

        Dim Times As Integer
        Dim Ak As Integer

        ' This is the index of the first value on the current page. For example, _currentPage 3
        ' with PageSize 16 gives 3*16-16 = 32, so TextBox100 shows DisplayValues(32) and
        ' TextBox115 shows DisplayValues(47).
        Times = _currentPage * PageSize - PageSize
        Ak = FileValues.Length

        Dim TextBox() As TextBox = {TextBox100, TextBox101, TextBox102, TextBox103, TextBox104, TextBox105, TextBox106, TextBox107, TextBox108, TextBox109, TextBox110, TextBox111, TextBox112, TextBox113, TextBox114, TextBox115}

        For i As Integer = 0 To TextBox.Length - 1
            ' On a last page that is only partly filled, boxes past the end of DisplayValues keep
            ' their previous text rather than being cleared.
            If DisplayValues.Length > i + Times Then
                TextBox(i).Text = DisplayValues(i + Times) 'Update the info on the Text Box 
            End If
        Next

    End Sub

    '' *****************************************************************************************************************************************************************************************
    ' This function writes a line to the data file, creating it when needed
    '' *****************************************************************************************************************************************************************************************
    Public Sub GenerateActivateTextFile(ByVal Path As String, ByVal value As String)

        ' Both branches append value as a new line. The first branch only ensures the file exists
        ' before writing.
        If Not System.IO.File.Exists(Path & DataFileName) Then
            System.IO.File.Create(Path & DataFileName).Dispose()
            Dim Txt As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path & DataFileName, True)
            Txt.WriteLine(value)
            Txt.Close()
        Else
            Dim Txt As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path & DataFileName, True)
            Txt.WriteLine(value)
            Txt.Close()
        End If

    End Sub


    Private Sub SaveTextBoxOnEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox102.KeyPress, TextBox103.KeyPress, TextBox104.KeyPress,
          TextBox115.KeyPress, TextBox100.KeyPress, TextBox101.KeyPress, TextBox105.KeyPress, TextBox107.KeyPress, TextBox106.KeyPress, TextBox108.KeyPress, TextBox109.KeyPress,
          TextBox110.KeyPress, TextBox111.KeyPress, TextBox112.KeyPress, TextBox113.KeyPress, TextBox114.KeyPress

        ' Chr(13) is the Enter key, so typing alone changes nothing on disk. Only Enter commits
        ' the box's text.
        If (e.KeyChar = Chr(13)) Then

            Dim Txt As TextBox = DirectCast(sender, TextBox)
            ' The box is identified by its control Name, which UpdatList matches against the
            ' literal names in its Select Case.
            UpdatList(Txt.Name, Txt.Text) 'method to update the list
            ' Green marks a box whose text has been written to the file.
            Txt.BackColor = Color.Green

        End If
    End Sub

    '' *****************************************************************************************************************************************************************************************
    ' This Function is to update the data file
    '' *****************************************************************************************************************************************************************************************
    Public Sub UpdatList(ByVal name As String, ByVal Text As String)

        Dim Times As Integer
        Dim Ti As Integer

        ' This uses the same page offset as UpdateTextBox, so each box writes back to the entry it
        ' displays. For example, _currentPage 2 with PageSize 16 gives Times 16, and TextBox105
        ' updates DisplayValues(21).
        Times = _currentPage * PageSize - PageSize
        Ti = FileValues.Length

        ' A name outside TextBox100 to TextBox115 changes no entry, but the file below is still
        ' rewritten. Times+15 must lie inside DisplayValues; there is no Catch here, so an
        ' out-of-range index propagates into the KeyPress handler.
        Select Case name
            Case "TextBox100"
                DisplayValues(Times) = Text
            Case "TextBox101"
                DisplayValues(Times + 1) = Text
            Case "TextBox102"
                DisplayValues(Times + 2) = Text
            Case "TextBox103"
                DisplayValues(Times + 3) = Text
            Case "TextBox104"
                DisplayValues(Times + 4) = Text
            Case "TextBox105"
                DisplayValues(Times + 5) = Text
            Case "TextBox106"
                DisplayValues(Times + 6) = Text

            Case "TextBox107"
                DisplayValues(Times + 7) = Text
            Case "TextBox108"
                DisplayValues(Times + 8) = Text
            Case "TextBox109"
                DisplayValues(Times + 9) = Text
            Case "TextBox110"
                DisplayValues(Times + 10) = Text
            Case "TextBox111"
                DisplayValues(Times + 11) = Text
            Case "TextBox112"
                DisplayValues(Times + 12) = Text
            Case "TextBox113"
                DisplayValues(Times + 13) = Text
            Case "TextBox114"
                DisplayValues(Times + 14) = Text
            Case "TextBox115"
                DisplayValues(Times + 15) = Text
        End Select
        'Delete the info of the Text File to put the new info

        System.IO.File.WriteAllText(DataFolderPath & DataFileName, "")
        ' The whole array is rewritten one entry per line, so the file stays in the order that
        ' FillArrayList reads it back on the next load.
        System.IO.File.WriteAllLines(DataFolderPath & DataFileName, DisplayValues) 'Update the info of the Text_File
    End Sub

#End Region

End Class
