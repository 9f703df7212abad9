Partial Public Class frmDigitalInputLight
    Inherits Form

    Dim TotalAddressCount As Integer

    ''' <summary>
    ''' Takes the page number from fixed positions: a 9-character string ("DI 1 Page") uses the
    ''' single character at index 3, any other length uses the characters at index 3 and 4. A non-digit there makes
    ''' Convert.ToInt32 throw, and nothing in this method catches it.
    ''' </summary>
    Private Sub SelectPage(ByRef _PageNumber As String)

        Dim NumberString As String

        If _PageNumber.Length = 9 Then
            NumberString = _PageNumber.Chars(3)
            _currentPage = Convert.ToInt32(NumberString)

        Else
            Dim NumberStringTwoDigit As String
            NumberStringTwoDigit = _PageNumber.Chars(3) & _PageNumber.Chars(4)
            _currentPage = Convert.ToInt32(NumberStringTwoDigit)

        End If

        ' The registers are read for _currentPage before the Select, so they are read even when
        ' the string matches none of the cases below.
        ShowDigitalInputState()
        'I am using in this case string comparaison for easier conversion from thousand to number and desing change in future.

        Select Case _PageNumber
            ' Every case does the same thing. A string outside "DI 1 Page" to "DI 39 Page" leaves
            ' the address labels and page number from the previous page on screen.
            Case "DI 1 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 2 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 3 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 4 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 5 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 6 Page"
                UpdateItemDisplay(_currentPage)

            Case "DI 7 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 8 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 9 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 10 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 11 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 12 Page"
                UpdateItemDisplay(_currentPage)

            Case "DI 13 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 14 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 15 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 16 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 17 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 18 Page"
                UpdateItemDisplay(_currentPage)

            Case "DI 19 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 20 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 21 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 22 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 23 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 24 Page"
                UpdateItemDisplay(_currentPage)

            Case "DI 25 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 26 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 27 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 28 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 29 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 30 Page"
                UpdateItemDisplay(_currentPage)

            Case "DI 31 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 32 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 33 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 34 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 35 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 36 Page"
                UpdateItemDisplay(_currentPage)

            Case "DI 37 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 38 Page"
                UpdateItemDisplay(_currentPage)
            Case "DI 39 Page"
                UpdateItemDisplay(_currentPage)

        End Select

    End Sub

    ''' <summary>
    ''' BasicLabelArray, LabelArray and PanelArray must stay the same length, because one index
    ''' drives all three.
    ''' </summary>
    Private Sub UpdateItemDisplay(ByRef PageNumber As Integer)
        Dim BasicLabelArray() As AdvancedHMIControls.BasicLabel = {BasicLabel1, BasicLabel2, BasicLabel3, BasicLabel4, BasicLabel5, BasicLabel6, BasicLabel7, BasicLabel8, BasicLabel9, BasicLabel10,
            BasicLabel11, BasicLabel12, BasicLabel13, BasicLabel14, BasicLabel15, BasicLabel16}
        Dim LabelArray() As Label = {Label200, Label201, Label202, Label203, Label204, Label205, Label206, Label207, Label208, Label209, Label210, Label211, Label212, Label213, Label214, Label215}
        Dim PanelArray() As Panel = {Panel1000, Panel1001, Panel1002, Panel1003, Panel1004, Panel1005, Panel1006, Panel1007, Panel1008, Panel1009, Panel1010, Panel1011, Panel1012, Panel1013, Panel1014, Panel1015}
        Dim RealStringAddress As Integer
        Const _GetNumberStartFrom = 10000
        Dim RealAddressStartFrom As Integer

        ShowPageNumber(PageNumber)

        'Conversion and addition of address for each digital input page. from (IntNumber * PageSize - PageSize)to (IntNumber * PageSize) now each page will display for exemple 0-15 or 16-31.
        RealAddressStartFrom = PageNumber * PageSize - PageSize
        'this 2 numbers are equal here and will help me to have address output but they be differents later
        RealStringAddress = PageNumber * PageSize - PageSize 'address of Di page

        ' The first address is (PageNumber - 1) * PageSize. With PageSize 16, page 2 shows 16 to
        ' 31 and binds PLC addresses 10017 to 10032. The + 1 keeps displayed address 0 from
        ' binding to 10000.
        Dim ArrayIndex As Integer

        'enter a address in each label point in this case = no address counter up to hide the label
        For LoopCount = 0 To BasicLabelArray.Length - 1
            ' "0" is the no-address value. Every label is cleared before any real address is set.
            BasicLabelArray(LoopCount).PLCAddressValue = "0"
        Next

        'I replace the address and enter the true address in the label------------------------------------------------------
        For LoopCount = 0 To BasicLabelArray.Length - 1 'here is the lenght of each array should be the same
            'that value is incremented in loop
            ArrayIndex = _GetNumberStartFrom + RealAddressStartFrom + 1 + LoopCount  'Adding 1 because address could start at zero

            ' Slots at or beyond DigitalInputCount are hidden. With 40 addresses and PageSize 16,
            ' page 3 shows 32 to 39 and hides slots 8 to 15.
            If RealStringAddress < DigitalInputCount Then 'If current address is less than of total number address then add address

                PanelArray(LoopCount).Visible = True 'show panel of the label should be visible
                LabelArray(LoopCount).Text = RealStringAddress.ToString 'show the address of label
                BasicLabelArray(LoopCount).PLCAddressValue = ArrayIndex 'address of the label

            Else
                PanelArray(LoopCount).Visible = False 'panel that contain corrispondant label should remain disabled
                BasicLabelArray(LoopCount).PLCAddressValue = "0"
            End If

            RealStringAddress += 1 'current address is incremented

        Next


    End Sub

    Private Sub ShowPageNumber(ByRef Page As Integer)

        'address or number will be the source to show the text in lblNumberOfPage. such as exemple 14, 24.

        lblNumberOfPage.Text = ""
        lblNumberOfPage.Text = Page.ToString
    End Sub

    ''' <summary>
    ''' Page is a count of addresses, not a page number. The button count is that count divided by
    ''' PageSize, rounded up. 40 / 16 = 2.5 gives 3 buttons. The result must not exceed the 39
    ''' buttons in ButtonArray.
    ''' </summary>
    Private Sub ShowPageButtons(ByRef Page As Double)

        Dim ButtonArray() As Button = {Button100, Button101, Button102, Button103, Button104, Button105, Button106, Button107, Button108, Button109, Button110, Button111, Button112, Button113, Button114, Button115,
                                       Button116, Button117, Button118, Button119, Button120, Button121, Button122, Button123, Button124, Button125, Button126, Button127, Button128, Button129, Button130, Button131,
                                       Button132, Button133, Button134, Button135, Button136, Button137, Button138}

        Dim NumberOfPage As Integer

        NumberOfPage = CInt(Math.Ceiling(Page / PageSize))

        For LoopCount = 0 To ButtonArray.Length - 1
            ButtonArray(LoopCount).Visible = False
        Next

        ' Buttons are hidden first and then shown from the start, so the visible buttons are
        ' always a leading run.
        For LoopCount = 0 To NumberOfPage - 1
            ButtonArray(LoopCount).Visible = True
        Next

    End Sub

    'set off all the light permanently---------------------------------------------------------------------------------
    Private Sub ClearIndicators()
        ' Every one of the 16 slots gets the same image and an empty text.
        Dim PictureBoxArray() As PictureBox = {PictureBox1, PictureBox2, PictureBox3, PictureBox4, PictureBox5, PictureBox6, PictureBox7, PictureBox8, PictureBox9, PictureBox10, PictureBox11, PictureBox12, PictureBox13, PictureBox14, PictureBox15, PictureBox16}
        Dim LabelArray() As Label = {Label100, Label101, Label102, Label103, Label104, Label105, Label106, Label107, Label108, Label109, Label110, Label111, Label112, Label113, Label114, Label115}

        For LoopCount = 0 To PictureBoxArray.Length - 1
            PictureBoxArray(LoopCount).Image = App.Images.ImageResources.BitmapResource06()
            LabelArray(LoopCount).Text = ""

        Next

    End Sub

    'Show the true digital input state -------------------------------------------------------------------------------------------------------
    Public Sub ShowDigitalInputState()
        ' The low word register is 40085 + page and the high word is 39 above it. Page 3 reads
        ' 40088 and 40127. The 39 matches the 39 page buttons.
        Dim AddressInThousand As Integer = 40085

        Try
            ' Only this exact string selects GetModbusDriver2. Any other value, including Nothing,
            ' uses GetModbusDriver.
            If _connectionType = "Sinexcel" Then

                ' Read register with sinexel
                _lowWord = CType(GetModbusDriver2(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Read((AddressInThousand + _currentPage))
                ' A negative result is shifted into 0 to 65535, so -1 becomes 65535. Otherwise
                ' Convert.ToString(-1, 2) gives 32 digits, and Convert16bitsString returns "" for
                ' that.
                If _lowWord < 0 Then
                    _lowWord += 65536
                End If
                ' Wait the suggested communication delay.
                System.Threading.Thread.Sleep(ReadDelay)


                ' Read registers with sinexel
                _highWord = CType(GetModbusDriver2(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Read((AddressInThousand + _currentPage + 39))
                ' Same unsigned shift for the high word.
                If _highWord < 0 Then
                    _highWord += 65536
                End If
            Else
                ' Read registers with wavedrive
                _lowWord = CType(GetModbusDriver(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Read((AddressInThousand + _currentPage))
                If _lowWord < 0 Then
                    _lowWord += 65536
                End If
                ' Wait the suggested communication delay.
                System.Threading.Thread.Sleep(ReadDelay)

                ' Read registers with wavedrive
                _highWord = CType(GetModbusDriver(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Read((AddressInThousand + _currentPage + 39))
                If _highWord < 0 Then
                    _highWord += 65536
                End If
            End If

            ' If either read throws, the empty Catch skips this call. A failed first read keeps
            ' both old words. A failed second read leaves a new low word beside the old high word.
            AnalizeAndShow()


        Catch ex As Exception
        End Try

    End Sub

    Private Sub OnLabelsLoad(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        Dim LabelArray() As Label = {Label100, Label101, Label102, Label103, Label104, Label105, Label106, Label107, Label108, Label109, Label110, Label111, Label112, Label113, Label114, Label115}


    End Sub

    Private Sub OnLabelsShown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown

        Dim LabelArray() As Label = {Label100, Label101, Label102, Label103, Label104, Label105, Label106, Label107, Label108, Label109, Label110, Label111, Label112, Label113, Label114, Label115}

    End Sub

    ''' <summary>
    ''' Both words become 16-character bit strings, most significant bit first, before they are
    ''' split per input.
    ''' </summary>
    Public Sub AnalizeAndShow()

        ' Convert.ToString(value, 2) gives no leading zeros, so 5 becomes "101".
        Dim OriginalLowerAndUpperBitsString As String = System.Convert.ToString(_lowWord, 2)
        Dim OriginalLowerAndUpperBitsString2 As String = System.Convert.ToString(_highWord, 2)


        Dim FormattedLowerBitsString As String = Convert16bitsString(OriginalLowerAndUpperBitsString)
        Dim FormattedUpperBitsString As String = Convert16bitsString(OriginalLowerAndUpperBitsString2)


        AnalizePer16BitsForDI(FormattedLowerBitsString, FormattedUpperBitsString)


    End Sub

    ''' <summary>
    ''' Left-pads a binary string to 16 characters, so "101" becomes "0000000000000101". Lengths
    ''' outside 1 to 16 fall through every case and return "".
    ''' </summary>
    Public Function Convert16bitsString(ByVal Value As String) As String
        Dim _String As String = ""

        Select Case Value.Length
            Case Is = 1
                _String = "000000000000000" & Value
            Case Is = 2
                _String = "00000000000000" & Value

            Case Is = 3
                _String = "0000000000000" & Value

            Case Is = 4
                _String = "000000000000" & Value

            Case Is = 5
                _String = "00000000000" & Value

            Case Is = 6
                _String = "0000000000" & Value

            Case Is = 7
                _String = "000000000" & Value

            Case Is = 8
                _String = "00000000" & Value

            Case Is = 9
                _String = "0000000" & Value

            Case Is = 10
                _String = "000000" & Value

            Case Is = 11
                _String = "00000" & Value

            Case Is = 12
                _String = "0000" & Value

            Case Is = 13
                _String = "000" & Value

            Case Is = 14
                _String = "00" & Value

            Case Is = 15
                _String = "0" & Value

            Case Is = 16
                _String = Value

        End Select
        Return _String
    End Function

End Class
