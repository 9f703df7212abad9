' Drives a paged view of a panel of digital outputs. A page button picks a page of 12 outputs, and
' RefreshPoints binds the two rows of momentary buttons to PLC addresses made of "Y" plus the
' output number, hiding slots at or past _connectionCode. Connection and data events from either
' Modbus driver latch a shared status through lCounter, and the timer tick reads that latch to
' switch the connection image. Log helpers create and append to a timestamped log file, and both
' page and momentary clicks reset My.Forms.Splash.timer.
Imports System.IO
Imports App.Images
Partial Public Class frmDigitalOutputLight
    Inherits Form

    ''' <summary>
    ''' One-shot latch: the comm events set it to 1 only while it is 0, and only UpdateConnectImage
    ''' clears it, so events that arrive in between have no effect.
    ''' </summary>
    Dim lCounter As Integer
    ''' <summary>
    ''' Every control in panlButton is reset to silver before the sender turns green, so only the
    ''' clicked button shows as selected; the text boxes are refreshed only after SelectPage has
    ''' changed _currentPage.
    ''' </summary>
    Private Sub OnPageButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles Button52.Click, Button51.Click, Button50.Click, Button49.Click, Button48.Click, Button47.Click, Button46.Click, Button45.Click, Button44.Click, Button43.Click, Button42.Click, Button41.Click, Button40.Click, Button54.Click, Button53.Click
        Dim ctl As Control
        Dim btn As Button

        For Each ctl In panlButton.Controls
            ctl.BackColor = Color.Silver
        Next
        CType(sender, Control).BackColor = Color.Green
        btn = CType(sender, Button)
        SelectPage(btn.Text)
        ClearTextBox()
        UpdateTextBox()
        My.Forms.Splash.timer = 0
    End Sub

    ''' <summary>
    ''' The caption must match one Case exactly: "25-36" gives page 3. Any other text matches
    ''' nothing, so _currentPage, the points and the page label all keep their previous values.
    ''' </summary>
    Private Sub SelectPage(ByRef pageText As String)
        Select Case pageText
            Case "1-12"
                _currentPage = 1
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
            Case "13-24"
                _currentPage = 2
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
            Case "25-36"
                _currentPage = 3
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
            Case "37-48"
                _currentPage = 4
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
            Case "49-60"
                _currentPage = 5
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
            Case "61-72"
                _currentPage = 6
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
            Case "73-84"
                _currentPage = 7
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
            Case "85-96"
                _currentPage = 8
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
            Case "97-108"
                _currentPage = 9
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
            Case "109-120"
                _currentPage = 10
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
            Case "121-132"
                _currentPage = 11
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
            Case "133-144"
                _currentPage = 12
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
            Case "145-156"
                _currentPage = 13
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
            Case "157-168"
                _currentPage = 14
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
            Case "169-180"
                _currentPage = 15
                RefreshPoints(_currentPage)
                lblNumperOfDigitalOutputPage.Text = _currentPage
        End Select
    End Sub

    Private Sub ShowButtonRange(ByRef dCount As Integer)
        Dim btn As Button() = New Button() {Button41, Button42, Button43, Button44, Button45, Button46, Button47, Button48, Button49, Button50, Button51, Button52, Button53, Button54}
        Dim match As Double
        ' Pages after the first (Button40, always shown), e.g. 36 outputs at 12 per page gives 2
        ' and shows Button41-42; all are hidden first so a smaller count leaves none stale.
        match = (dCount - 1) \ _pageSize
        For i = 0 To btn.Length - 1
            btn(i).Visible = False
        Next

        ' With dCount of 12 or less, match is 0, so this loop runs from 0 to -1 and only Button40
        ' stays visible.
        For i = 0 To match - 1
            btn(i).Visible = True
        Next

    End Sub

    Private Sub RefreshPoints(ByRef dPage As Integer)
        Dim btn1 As AdvancedHMIControls.MomentaryButton() = New AdvancedHMIControls.MomentaryButton() {MomentaryButton1, MomentaryButton3, MomentaryButton5, MomentaryButton7, MomentaryButton9, MomentaryButton11, MomentaryButton13, MomentaryButton15, MomentaryButton17, MomentaryButton19, MomentaryButton21, MomentaryButton23}
        Dim btn2 As AdvancedHMIControls.MomentaryButton() = New AdvancedHMIControls.MomentaryButton() {MomentaryButton2, MomentaryButton4, MomentaryButton6, MomentaryButton8, MomentaryButton10, MomentaryButton12, MomentaryButton14, MomentaryButton16, MomentaryButton18, MomentaryButton20, MomentaryButton22, MomentaryButton24}
        Dim lblNumOutput As Label() = New Label() {Label30, Label31, Label32, Label33, Label34, Label35, Label36, Label37, Label38, Label39, Label40, Label41}
        Dim pnlOutput As Panel() = New Panel() {Panel100, Panel101, Panel102, Panel103, Panel104, Panel105, Panel106, Panel107, Panel108, Panel109, Panel110, Panel111}
        Dim DNumStart As Integer
        Dim output1, output2 As String
        Dim Output As String = "Y"

        ' Zero-based first output of the page: page 3 at 12 per page gives 36 - 12 = 24.
        DNumStart = (dPage * _pageSize) - _pageSize
        ' All 12 slots are shown again first, so slots hidden on a shorter page come back when a
        ' fuller page is selected.
        For i = 0 To 11
            btn1(i).Visible = True
            btn2(i).Visible = True
            lblNumOutput(i).Visible = True
            pnlOutput(i).Visible = True
        Next
        'Label Click Value
        For i = 0 To 11
            ' Addresses are one-based: page 3, slot 0 gives "Y25", while the label below shows
            ' DNumStart + i, which is 24 for the same slot.
            output1 = Output & (DNumStart + 1 + i).ToString
            btn1(i).PLCAddressClick = output1
        Next

        ' The second button of each slot gets the same address as the first.
        For i = 0 To 11
            output2 = Output & (DNumStart + 1 + i).ToString
            btn2(i).PLCAddressClick = output2
        Next


        For i = 0 To lblNumOutput.Length - 1

            ' Slots whose zero-based number reaches _connectionCode are hidden. With
            ' _connectionCode 30, page 3 shows slots 0-5 (24 to 29) and hides slots 6-11.
            If DNumStart + i < _connectionCode Then
                lblNumOutput(i).Text = DNumStart + i
            Else
                btn1(i).Visible = False
                btn2(i).Visible = False
                lblNumOutput(i).Visible = False
                pnlOutput(i).Visible = False
            End If
        Next

    End Sub


    Private Sub OnPlcCommStarted(ByVal sender As Object, ByVal e As MfgControl.AdvancedHMI.Drivers.Common.PlcComEventArgs) Handles ModbusRTU.ConnectionEstablished, ModbusTCP_IP.ConnectionEstablished
        If lCounter = 0 Then
            _connectionStatus = "Communication Success"
            lCounter = 1
        End If
    End Sub

    ''' <summary>
    ''' Shares the latch with OnPlcCommStarted, so after each tick clears lCounter, the next
    ''' received data sets "Communication Success" again.
    ''' </summary>
    Private Sub OnPlcCommChanged(ByVal sender As Object, ByVal e As MfgControl.AdvancedHMI.Drivers.Common.PlcComEventArgs) Handles ModbusRTU.DataReceived, ModbusTCP_IP.DataReceived
        If lCounter = 0 Then
            _connectionStatus = "Communication Success"
            lCounter = 1
        End If
    End Sub

    ''' <summary>
    ''' Runs a two-tick cycle while data is flowing. Tick one shows the Connect image and sets
    ''' _retryCount to 1. Tick two shows BitmapResource10, clears lCounter and sets the status to
    ''' "Communication Fail" with _outputCount 1. If no event re-latches before the next tick, the
    ''' Fail branch sets that image once more and clears _outputCount, and later ticks change
    ''' nothing, so the image alternates only while events keep arriving.
    ''' </summary>
    Private Sub UpdateConnectImage(ByVal sender As Object, ByVal e As EventArgs) Handles ConnectionTimer.Tick
        If _connectionStatus = "Communication Success" Then
            If lCounter = 1 Then
                _retryCount = _retryCount + 1
                If _retryCount = 1 Then
                    imgConnect.Image = ImageResources.Connect
                ElseIf _retryCount = 2 Then
                    imgConnect.Image = ImageResources.BitmapResource10()
                    _retryCount = 0
                    lCounter = 0
                    _connectionStatus = "Communication Fail"
                    _outputCount = 1
                End If
            End If
        ElseIf _connectionStatus = "Communication Fail" Then
            If _outputCount = 1 Then
                imgConnect.Image = ImageResources.BitmapResource10()
                _outputCount = 0
                lCounter = 0
            End If

        End If
    End Sub

    ''' <summary>
    ''' File.Create overwrites an existing log, and Dispose releases the handle so WriteLogText can
    ''' open the file later. Path is joined directly to LogFileName, so it needs a trailing
    ''' separator.
    ''' </summary>
    Public Sub GenerateLogginFile(ByVal Path As String)

        If (Not System.IO.Directory.Exists(Path)) Then
            System.IO.Directory.CreateDirectory(Path)
        End If
        Dim newFile As FileStream = System.IO.File.Create(Path & LogFileName)
        newFile.Dispose()
    End Sub

    Public Sub WriteLogText(ByVal Path As String, ByVal value As String)
        Dim writer As StreamWriter
        ' Must run before the write, because it stores the timestamp in _loggedInUser, and that
        ' value becomes the prefix of the logged line.
        GetTimeAndDate()
        ' The True argument opens the file in append mode, so each call adds one line.
        writer = My.Computer.FileSystem.OpenTextFileWriter(Path & LogFileName, True)
        writer.WriteLine(_loggedInUser & value)
        writer.Close()
    End Sub

    Public Sub GetTimeAndDate()
        ' The "hh" format gives a 12-hour clock with no AM/PM marker, so morning and evening times
        ' look the same in the log.
        _loggedInUser = DateTime.Now.ToString("dd/MM/yyyy, hh:mm:ss")
    End Sub


    ''' <summary>
    ''' Logs the Name of whichever of the 24 momentary buttons raised Click, then resets
    ''' Splash.timer as page clicks do.
    ''' </summary>
    Private Sub OnMomentaryButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles MomentaryButton9.Click, MomentaryButton8.Click, MomentaryButton7.Click, MomentaryButton6.Click, MomentaryButton5.Click, MomentaryButton4.Click, MomentaryButton3.Click, MomentaryButton23.Click, MomentaryButton22.Click, MomentaryButton21.Click, MomentaryButton20.Click, MomentaryButton2.Click, MomentaryButton19.Click, MomentaryButton18.Click, MomentaryButton17.Click, MomentaryButton16.Click, MomentaryButton15.Click, MomentaryButton14.Click, MomentaryButton13.Click, MomentaryButton12.Click, MomentaryButton11.Click, MomentaryButton10.Click, MomentaryButton24.Click, MomentaryButton1.Click
        Dim tbb As AdvancedHMIControls.MomentaryButton
        tbb = CType(sender, AdvancedHMIControls.MomentaryButton)
        WriteButtonLog(tbb.Name)
        My.Forms.Splash.timer = 0

    End Sub

End Class
