' Polls one page of digital inputs over Modbus and shows each point's state as an image, with page
' buttons that choose which block of addresses is read. A page button click stores the page
' number, clears the shown state and relabels the address range. Each scan timer tick starts a
' background thread that reads the page's points and two sets of registers. That thread hands the
' results to the UI thread through Invoke, first to set the images and then to run AnalizeAndShow.
' The page number and the shared lists (_itemNames, _changedIndexes, _highWords) link the click
' handler, the polling thread and the analysis.
Imports System.Threading
Imports System.Linq.Expressions
Imports MfgControl.AdvancedHMI.Drivers.Modbus

Partial Public Class frmDigitalInput
    Inherits System.Windows.Forms.Form

#Region "Declaration"
    ''' <summary>
    ''' One-based page currently shown; set on the UI thread by SelectPageByText and read by
    ''' ShowDigitalInput on the polling thread to work out the address offsets.
    ''' </summary>
    Dim pageNumber As Integer = 1
#End Region

    ''' <summary>
    ''' Shows one page button for each PageSize points, rounding up: a Num of two and a half times
    ''' PageSize gives Math.Ceiling(2.5) = 3 visible buttons. Num is not changed despite ByRef.
    ''' </summary>
    Private Sub UpdatePageButtons(ByRef Num As Double)
        ' Order matters: allBtn(i) is the button for page i + 1, so only the first NumberOfButton
        ' entries are shown.
        Dim allBtn As Button() = {
        Button100, Button101, Butto102, Button103, Button104, Button105, Button106, Button107, Button108, Button109, Button110,
        Button111, Button112, Button113, Button114, Button115, Button116, Button117, Button118, Button19, Button120, Button121,
        Button122, Button123, Button124, Button125, Button126, Button127, Button128, Button129}
        Dim NumberOfButton As Integer = CInt(Math.Ceiling(Num / PageSize))
        ' Hides all buttons first so that a smaller count than the last call removes buttons that
        ' were shown before.
        For i As Integer = 0 To allBtn.Length - 1
            allBtn(i).Visible = False
        Next
        For i As Integer = 0 To NumberOfButton - 1
            allBtn(i).Visible = True
        Next
    End Sub

#Region "Page Functions"
    Private Sub OnPageButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles _
    Button100.Click, Button101.Click, Butto102.Click, Button103.Click, Button104.Click, Button105.Click,
    Button106.Click, Button107.Click, Button108.Click, Button109.Click, Button110.Click, Button111.Click,
    Button112.Click, Button113.Click, Button114.Click, Button115.Click, Button116.Click, Button117.Click,
    Button118.Click, Button19.Click, Button120.Click, Button121.Click, Button122.Click, Button123.Click,
    Button124.Click, Button125.Click, Button126.Click, Button127.Click, Button128.Click, Button129.Click

        ' Greys every control in the button panel, then marks only the clicked one green, so one
        ' page is highlighted at a time.
        For Each ctrl As Control In Me.panlButton.Controls
            ctrl.BackColor = Color.Silver
        Next
        CType(sender, Control).BackColor = Color.Green
        Dim event_control As Button = CType(sender, Button)
        ' Clears the old page's values and highlights before the new page is chosen, so no state
        ' from the previous page carries over.
        _itemNames.Clear()
        _highlightedIndices.Clear()
        ResetDisplay()
        ' Page selection goes by the button's caption, so each caption must read exactly "Page N"
        ' for one of the cases below.
        SelectPageByText(event_control.Text)
        ClearTextBox()
        UpdateTextBox()
        ' Both user-interaction handlers in this file set this Splash counter back to zero.
        My.Forms.Splash.timer = 0
    End Sub

    ''' <summary>
    ''' Maps a caption to a page number, shows that page and sets the address-range label; each page
    ''' covers 125 addresses, so Page 3 shows 251-375. Text that matches no case leaves pageNumber
    ''' and the label as they were.
    ''' </summary>
    Private Sub SelectPageByText(ByRef pageText As String)
        Select Case pageText
            Case "Page 1"
                pageNumber = 1
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "00001-0000(1-125)"
            Case "Page 2"
                pageNumber = 2
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "00126-0000(126-250)"
            Case "Page 3"
                pageNumber = 3
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "00251-0000(251-375)"
            Case "Page 4"
                pageNumber = 4
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "00376-0000(376-500)"
            Case "Page 5"
                pageNumber = 5
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "00501-0000(501-625)"
            Case "Page 6"
                pageNumber = 6
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "00626-0000(626-750)"
            Case "Page 7"
                pageNumber = 7
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "00751-0000(751-875)"
            Case "Page 8"
                pageNumber = 8
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "00876-0000(876-1000)"
            Case "Page 9"
                pageNumber = 9
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "01001-0000(1001-1125)"
            Case "Page 10"
                pageNumber = 10
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "1126-1250"
            Case "Page 11"
                pageNumber = 11
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "1251-1375"
            Case "Page 12"
                pageNumber = 12
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "01376-0000(1376-1500)"
            Case "Page 13"
                pageNumber = 13
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "01501-0000(1501-1625)"
            Case "Page 14"
                pageNumber = 14
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "01626-0000(1626-1750)"
            Case "Page 15"
                pageNumber = 15
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "01751-0000(1751-1875)"
            Case "Page 16"
                pageNumber = 16
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "01876-0000(1876-2000)"
            Case "Page 17"
                pageNumber = 17
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "2001-2125"
            Case "Page 18"
                pageNumber = 18
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "02126-0000(2126-2250)"
            Case "Page 19"
                pageNumber = 19
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "02251-0000(2251-2375)"
            Case "Page 20"
                pageNumber = 20
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "02376-0000(2376-2500)"
            Case "Page 21"
                pageNumber = 21
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "02501-0000(2501-2625)"
            Case "Page 22"
                pageNumber = 22
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "2626-2750"
            Case "Page 23"
                pageNumber = 23
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "02751-0000(2751-2875)"
            Case "Page 24"
                pageNumber = 24
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "02876-0000(2876-3000)"
            Case "Page 25"
                pageNumber = 25
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "03001-0000(3001-3125)"
            Case "Page 26"
                pageNumber = 26
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "03126-0000(3126-3250)"
            Case "Page 27"
                pageNumber = 27
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "03251-0000(3251-3375)"
            Case "Page 28"
                pageNumber = 28
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "03376-0000(3376-3500)"
            Case "Page 29"
                pageNumber = 29
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "03501-0000(3501-3625)"
            Case "Page 30"
                pageNumber = 30
                ShowPage(pageNumber)
                lblNumberOfPage.Text = "3626-3750"
        End Select
    End Sub

    ''' <summary>
    ''' Runs on every tick at the interval chosen by SetTimeForTimer. Both branches are the same:
    ''' each starts a new background thread, which will not keep the process alive when the form
    ''' closes.
    ''' </summary>
    Private Sub OnScanTimerTick(ByVal sender As Object, ByVal e As EventArgs) Handles ScanTimer.Tick
        ' This turns off the cross-thread check for the whole program. The polling thread hands its
        ' PictureBox and label updates to the UI thread through Invoke.
        Control.CheckForIllegalCrossThreadCalls = False
        If _connectionType = "Serial" Then
            _pollingThread = New Thread(AddressOf ShowDigitalInput)
            _pollingThread.IsBackground = True
            _pollingThread.Start()
        Else
            _pollingThread = New Thread(AddressOf ShowDigitalInput)
            _pollingThread.IsBackground = True
            _pollingThread.Start()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the polling thread. It snapshots the connection type, reads the page's input points,
    ''' then reads _currentPage pairs of registers and passes the analysis to the UI thread.
    ''' </summary>
    Public Sub ShowDigitalInput()
        _currentMode = _connectionType
        ' The 48 PictureBoxes show the page's points in order; _itemNames(i) sets the image of
        ' allPic(i).
        Dim allPic As PictureBox() = {PictureBox1, PictureBox2, PictureBox3, PictureBox4, PictureBox5,
                       PictureBox6, PictureBox7, PictureBox8, PictureBox9, PictureBox10,
                       PictureBox11, PictureBox12, PictureBox13, PictureBox14, PictureBox15,
                       PictureBox16, PictureBox17, PictureBox18, PictureBox19, PictureBox20,
                       PictureBox21, PictureBox22, PictureBox23, PictureBox24, PictureBox25,
                       PictureBox26, PictureBox27, PictureBox28, PictureBox29, PictureBox30,
                       PictureBox31, PictureBox32, PictureBox33, PictureBox34, PictureBox35,
                       PictureBox36, PictureBox37, PictureBox38, PictureBox39, PictureBox40,
                       PictureBox41, PictureBox42, PictureBox43, PictureBox44, PictureBox45,
                       PictureBox46, PictureBox47, PictureBox48}

        Dim lowAddress As Integer = 40086
        Dim hightAddress As Integer = 40125
        Dim displayindex As Integer = 10001
        Dim index As Integer = 0
        _itemNames.Clear()
        _changedIndexes.Clear()
        _highWords.Clear()
        ' Zero-based offset of the page's first point: (pageNumber - 1) * PageSize, so page 1
        ' starts at address 10001 and page 2 at 10001 + PageSize.
        Dim pointsSkipIn8 As Integer = pageNumber * PageSize - PageSize
        ' Register offset for the page, stepping by _registerStride per page; page 1 reads from
        ' 40086 and 40125 unchanged.
        Dim bytesSkip As Integer = pageNumber * _registerStride - _registerStride

        Try
            If _currentMode = "Serial" Then
                ' Addresses above MaxValue + 10000 are skipped. On the last page _itemNames can
                ' then hold fewer than PageSize entries, and only that many images are updated.
                For i = 0 To PageSize - 1
                    index = displayindex + pointsSkipIn8 + i
                    If index <= MaxValue + 10000 Then
                        _itemNames.Add(GetModbusRtu().Read(CStr(index)))
                        Thread.Sleep(5)
                    End If
                Next
                ' Invoke waits until the UI thread has finished, so the list is full and unchanged
                ' while the images are set. A value of "0" gets BitmapResource07 and any other
                ' value gets BitmapResource06.
                Me.Invoke(New MethodInvoker(Sub()
                                                For i = 0 To _itemNames.Count - 1
                                                    If _itemNames(i) = "0" Then
                                                        allPic(i).Image = App.Images.ImageResources.BitmapResource07()
                                                    Else
                                                        allPic(i).Image = App.Images.ImageResources.BitmapResource06()
                                                    End If
                                                Next
                                            End Sub))
                ' Each pass reads one low register and the matching high register, which sits 39
                ' addresses higher (40125 - 40086).
                For i = 0 To _currentPage - 1
                    Dim low8bitsInt = CInt(GetModbusRtu().Read(CStr(lowAddress + bytesSkip + i)))
                    Dim high8bistInt = CInt(GetModbusRtu().Read(CStr(hightAddress + bytesSkip + i)))
                    Thread.Sleep(5)
                    ' The driver can return a 16-bit register as a signed value. Adding 65536
                    ' gives the unsigned value, so -1 becomes 65535 and -32768 becomes 32768.
                    If low8bitsInt < 0 Then
                        low8bitsInt = low8bitsInt + 65536
                    End If
                    _changedIndexes.Add(low8bitsInt)
                    If high8bistInt < 0 Then
                        high8bistInt = high8bistInt + 65536
                    End If
                    _highWords.Add(high8bistInt)
                Next
                ' AnalizeAndShow runs on the UI thread only after both lists are filled; it reads
                ' their first three entries.
                Me.Invoke(New MethodInvoker(AddressOf AnalizeAndShow))
            Else
                ' The TCP branch does the same as the serial one and differs only in using
                ' GetModbusTcp for each read.
                For i = 0 To PageSize - 1
                    index = displayindex + pointsSkipIn8 + i
                    If index <= MaxValue + 10000 Then
                        _itemNames.Add(GetModbusTcp().Read(CStr(index)))
                        Thread.Sleep(5)
                    End If
                Next
                Me.Invoke(New MethodInvoker(Sub()
                                                For i = 0 To _itemNames.Count - 1
                                                    If _itemNames(i) = "0" Then
                                                        allPic(i).Image = App.Images.ImageResources.BitmapResource07()
                                                    Else
                                                        allPic(i).Image = App.Images.ImageResources.BitmapResource06()
                                                    End If
                                                Next
                                            End Sub))
                For i = 0 To _currentPage - 1
                    Dim low8bitsInt = CInt(GetModbusTcp().Read(CStr(lowAddress + bytesSkip + i)))
                    Dim high8bistInt = CInt(GetModbusTcp().Read(CStr(hightAddress + bytesSkip + i)))
                    Thread.Sleep(5)
                    If low8bitsInt < 0 Then
                        low8bitsInt = low8bitsInt + 65536
                    End If
                    _changedIndexes.Add(low8bitsInt)
                    If high8bistInt < 0 Then
                        high8bistInt = high8bistInt + 65536
                    End If
                    _highWords.Add(high8bistInt)
                Next
                Me.Invoke(New MethodInvoker(AddressOf AnalizeAndShow))
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Puts all 48 images back to BitmapResource06 and clears the 48 labels. The loop uses allPic's
    ''' length to index allLabel as well, so the two arrays must stay the same size.
    ''' </summary>
    Private Sub ResetDisplay()
        Dim allPic As PictureBox() = {PictureBox1, PictureBox2, PictureBox3, PictureBox4, PictureBox5,
                       PictureBox6, PictureBox7, PictureBox8, PictureBox9, PictureBox10,
                       PictureBox11, PictureBox12, PictureBox13, PictureBox14, PictureBox15,
                       PictureBox16, PictureBox17, PictureBox18, PictureBox19, PictureBox20,
                       PictureBox21, PictureBox22, PictureBox23, PictureBox24, PictureBox25,
                       PictureBox26, PictureBox27, PictureBox28, PictureBox29, PictureBox30,
                       PictureBox31, PictureBox32, PictureBox33, PictureBox34, PictureBox35,
                       PictureBox36, PictureBox37, PictureBox38, PictureBox39, PictureBox40,
                       PictureBox41, PictureBox42, PictureBox43, PictureBox44, PictureBox45,
                       PictureBox46, PictureBox47, PictureBox48}
        Dim allLabel As Label() = {Label100, Label101, Label102, Label103, Label104, Label105, Label106, Label107, Label108, Label109, Label110,
                                        Label111, Label112, Label113, Label114, Label115, Label116, Label117, Label118, Label119, Label120,
                                        Label121, Label122, Label123, Label124, Label125, Label126, Label127, Label128, Label129, Label130, Label131,
                                        Label132, Label133, Label134, Label135, Label136, Label137, Label138, Label139, Label140, Label141, Label142,
                                        Label143, Label144, Label145, Label146, Label147}
        For ctrC = 0 To allPic.Length - 1
            allPic(ctrC).Image = App.Images.ImageResources.BitmapResource06()
            allLabel(ctrC).Text = ""
        Next
    End Sub

#End Region

    ''' <summary>
    ''' Changes the scan interval when the user picks an entry.
    ''' </summary>
    Private Sub OnTimeSelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTime.SelectedIndexChanged

        My.Forms.Splash.timer = 0

        ' SelectedIndex is -1 when nothing is selected; the interval is then left as it is.
        If cmbTime.SelectedIndex > -1 Then
            Dim Name As Integer
            Name = cmbTime.SelectedIndex
            SetTimeForTimer(Name)
        End If
    End Sub

    ''' <summary>
    ''' Maps a list index to the scan timer interval: 0 to 3 give 2000 to 5000 ms, so index 2 sets
    ''' 4000 ms. Any other index leaves the interval unchanged.
    ''' </summary>
    Public Sub SetTimeForTimer(ByVal Name As Integer)
        Select Case Name
            Case 0
                GetScanTimer().Interval = 2000
            Case 1
                GetScanTimer().Interval = 3000
            Case 2
                GetScanTimer().Interval = 4000
            Case 3
                GetScanTimer().Interval = 5000
        End Select
    End Sub

    ''' <summary>
    ''' Handles exactly three register pairs, entries 0 to 2. _changedIndexes and _highWords must
    ''' each hold at least three values, so _currentPage must be 3 or more when ShowDigitalInput
    ''' fills them.
    ''' </summary>
    Public Sub AnalizeAndShow()
        Dim index As Integer = 0
        Do While index <= 2
            ' Convert.ToString(value, 2) gives binary digits without leading zeros, for example 5
            ' gives "101". The string is passed through Convert16bitsString before the low and
            ' high words and their index go to AnalizePer16BitsForDI.
            Dim sblow8bits As String = Convert16bitsString(Convert.ToString(_changedIndexes(index), 2))
            Dim sbhigh8bits As String = Convert16bitsString(Convert.ToString(_highWords(index), 2))
            AnalizePer16BitsForDI(sblow8bits, sbhigh8bits, index)
            index = index + 1
        Loop
    End Sub

End Class
