' Runs the paging, connection-indicator and logging side of the digital output form. A page
' button's text is matched to a page number, and UpdatePageDisplay then fills twelve ON/OFF
' momentary button pairs with %MB addresses and index labels. It hides any slot past
' TotalItemCount. The Modbus RTU and TCP drivers' events flip ConnectState and ConnectionStatus,
' which ConnectionTimer reads to swap the connection image. Button presses are passed to
' LogButtonPress, and the log helpers append time-stamped lines to the file at Path plus
' LogFileName.
Imports System.IO
Imports MfgControl.AdvancedHMI.Drivers
Imports AdvancedHMIControls
Imports App.Images


Partial Public Class frmDigitalOutput
    Inherits Form

#Region "Password Function"
    ''' <summary>
    ''' Both branches bind the same registers, 400002 and 400003; only the driver differs, RTU when
    ''' type equals Language_option(3136) and TCP for any other value.
    ''' </summary>
    Public Sub SetPasswordLabel(ByVal type As String)
        If type = CStr(Language_option(3136)) Then
            lbPasswordLevel1.ComComponent = GetModbusRtuCom()
            lbPasswordLevel2.ComComponent = GetModbusRtuCom()
            lbPasswordLevel1.PLCAddressValue = 400002
            lbPasswordLevel2.PLCAddressValue = 400003
        Else
            lbPasswordLevel1.ComComponent = GetModbusTcp()
            lbPasswordLevel2.ComComponent = GetModbusTcp()
            lbPasswordLevel1.PLCAddressValue = 400002
            lbPasswordLevel2.PLCAddressValue = 400003
        End If
    End Sub
#End Region


#Region "NumPage Button Function"
    Private Sub OnPanelButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles Button40.Click, Button41.Click, Button42.Click, Button43.Click, Button44.Click, Button45.Click, Button46.Click,
                Button47.Click, Button48.Click, Button49.Click, Button50.Click, Button51.Click, Button52.Click, Button53.Click, Button54.Click

        Dim ButtonSelected As System.Windows.Forms.Button

        ' Every control in panlButton is reset to silver first, so only the pressed button stays
        ' green.
        For Each ctrl As Control In panlButton.Controls
            ctrl.BackColor = Color.Silver
        Next
        CType(sender, Control).BackColor = Color.Green
        ButtonSelected = DirectCast(sender, System.Windows.Forms.Button)
        ButtonToView(ButtonSelected.Text)

        'Clear all textbox
        ClearTextBox()

        'Update textbox value to screen
        UpdateTextBox()
        ' Splash.timer is zeroed on each page press, as OnButtonNameClick also does.
        Splash.timer = 0

    End Sub


    ''' <summary>
    ''' Text that matches no case leaves SelectedPage and the display unchanged. If two entries held
    ''' the same text, the first matching case would win.
    ''' </summary>
    Private Sub ButtonToView(ByRef NumPage As String)

        Select Case NumPage
            Case Language_option(11174)
                SelectedPage = 1
                UpdatePageDisplay(SelectedPage)
                ' The integer page number is converted to text implicitly for the label.
                lblNumperOfDigitalOutputPage.Text = SelectedPage
            Case Language_option(10874)
                SelectedPage = 2
                UpdatePageDisplay(SelectedPage)
                lblNumperOfDigitalOutputPage.Text = SelectedPage
            Case Language_option(11100)
                SelectedPage = 3
                UpdatePageDisplay(SelectedPage)
                lblNumperOfDigitalOutputPage.Text = SelectedPage
            Case Language_option(12112)
                SelectedPage = 4
                UpdatePageDisplay(SelectedPage)
                lblNumperOfDigitalOutputPage.Text = SelectedPage
            Case Language_option(11284)
                SelectedPage = 5
                UpdatePageDisplay(SelectedPage)
                lblNumperOfDigitalOutputPage.Text = SelectedPage
            Case Language_option(12034)
                SelectedPage = 6
                UpdatePageDisplay(SelectedPage)
                lblNumperOfDigitalOutputPage.Text = SelectedPage
            Case Language_option(11998)
                SelectedPage = 7
                UpdatePageDisplay(SelectedPage)
                lblNumperOfDigitalOutputPage.Text = SelectedPage
            Case Language_option(11248)
                SelectedPage = 8
                UpdatePageDisplay(SelectedPage)
                lblNumperOfDigitalOutputPage.Text = SelectedPage
            Case Language_option(10420)
                SelectedPage = 9
                UpdatePageDisplay(SelectedPage)
                lblNumperOfDigitalOutputPage.Text = SelectedPage
            Case Language_option(11210)
                SelectedPage = 10
                UpdatePageDisplay(SelectedPage)
                lblNumperOfDigitalOutputPage.Text = SelectedPage
            Case Language_option(11062)
                SelectedPage = 11
                UpdatePageDisplay(SelectedPage)
                lblNumperOfDigitalOutputPage.Text = SelectedPage
            Case Language_option(10532)
                SelectedPage = 12
                UpdatePageDisplay(SelectedPage)
                lblNumperOfDigitalOutputPage.Text = SelectedPage
            Case Language_option(10382)
                SelectedPage = 13
                UpdatePageDisplay(SelectedPage)
                lblNumperOfDigitalOutputPage.Text = SelectedPage
            Case Language_option(10986)
                SelectedPage = 14
                UpdatePageDisplay(SelectedPage)
                lblNumperOfDigitalOutputPage.Text = SelectedPage
            Case Language_option(10948)
                SelectedPage = 15
                UpdatePageDisplay(SelectedPage)
                lblNumperOfDigitalOutputPage.Text = SelectedPage
        End Select
    End Sub

#End Region

#Region "Config Navigator Button Number Page"
    ''' <summary>
    ''' Button40 is not in the array, so this never changes its visibility.
    ''' </summary>
    Private Sub SetVisibleButtons(ByRef NumberPage As Integer)
        Dim Button() As Button = {Button41, Button42, Button43, Button44, Button45, Button46, Button47, Button48, Button49, Button50, Button51, Button52, Button53, Button54}
        Dim s As Double
        Dim i As Double
        ' s counts the pages after Button40's: NumberPage 30 at 12 a page gives 2, the loop runs
        ' for i = 0 and 1, so two buttons are shown. ItemsPerPage must be above zero and s must not
        ' exceed 14, or the index leaves the array.
        s = (NumberPage - 1) \ ItemsPerPage

        ' All buttons are hidden first, so moving to a smaller page count leaves no stale button
        ' visible.
        For i = 0 To Button.Length - 1
            Button(CInt(i)).Visible = False
        Next

        For i = 0 To s - 1
            Button(CInt(i)).Visible = True
        Next
    End Sub
#End Region

#Region "PageNumber_Visible"
    Private Sub UpdatePageDisplay(ByRef iPageNumber As Integer)
        ' Index i in all four arrays refers to the same slot, so ON, OFF, label and panel stay
        ' aligned.
        Dim buttonsON() As MomentaryButton = {MomentaryButton1, MomentaryButton3, MomentaryButton5, MomentaryButton7, MomentaryButton9, MomentaryButton11, MomentaryButton13, MomentaryButton15, MomentaryButton17, MomentaryButton19, MomentaryButton21, MomentaryButton23}
        Dim buttonsOFF() As MomentaryButton = {MomentaryButton2, MomentaryButton4, MomentaryButton6, MomentaryButton8, MomentaryButton10, MomentaryButton12, MomentaryButton14, MomentaryButton16, MomentaryButton18, MomentaryButton20, MomentaryButton22, MomentaryButton24}
        Dim labels() As Label = {Label30, Label31, Label32, Label33, Label34, Label35, Label36, Label37, Label38, Label39, Label40, Label41}
        Dim Pn() As Panel = {Panel100, Panel101, Panel102, Panel103, Panel104, Panel105, Panel106, Panel107, Panel108, Panel109, Panel110, Panel111}

        Dim res As Integer
        Dim addressPrefix As String = "%MB"
        Dim addressPLCON As String
        Dim addressPLCOFF As String
        Dim AddPLC As Integer
        Dim i As Integer
        ' This is the zero-based index of the page's first item. For page 3 at 12 items a page it
        ' gives 36 - 12 = 24.
        res = (iPageNumber * ItemsPerPage) - ItemsPerPage
        AddPLC = res

        ' Every slot is made visible again first, so slots hidden on a shorter page come back on a
        ' full one.
        For i = 0 To 11
            buttonsON(i).Visible = True
            buttonsOFF(i).Visible = True
            labels(i).Visible = True
            Pn(i).Visible = True
        Next

        ' The loops stop at 11 regardless of ItemsPerPage. With res 24, slot 0 gets %MB25 and slot
        ' 11 gets %MB36.
        For i = 0 To 11
            addressPLCON = addressPrefix & (AddPLC + 1 + i).ToString()
            buttonsON(i).PLCAddressClick = addressPLCON
        Next
        ' Each OFF button receives the same address as the ON button in its slot.
        For i = 0 To 11
            addressPLCOFF = addressPrefix & (AddPLC + 1 + i).ToString()
            buttonsOFF(i).PLCAddressClick = addressPLCOFF

        Next
        ' Labels show the zero-based index res + i, while addresses use res + 1 + i. With
        ' TotalItemCount 30 on page 3, slots 0 to 5 show 24 to 29 and slots 6 to 11 are hidden.
        For i = 0 To labels.Length - 1
            If res + i < TotalItemCount Then
                labels(i).Text = (res + i).ToString
            Else
                buttonsON(i).Visible = False
                buttonsOFF(i).Visible = False
                labels(i).Visible = False
                Pn(i).Visible = False
            End If
        Next
    End Sub
#End Region

#Region "Timer Connection"

    ''' <summary>
    ''' Any data from either driver sets the online state, but only when ConnectState is 0. While it
    ''' is already 1, further events change nothing until the timer clears it.
    ''' </summary>
    Private Sub HandlePlcStatusUpdate(sender As Object, e As Common.PlcComEventArgs) Handles ModbusRTU.DataReceived, ModbusTCP_IP.DataReceived

        If ConnectState = 0 Then
            ConnectionStatus = "Erase_Button_Online"
            ConnectState = 1
        End If

    End Sub
    ''' <summary>
    ''' Connection events follow the same rule as data events, so either one can mark the link
    ''' online.
    ''' </summary>
    Private Sub HandlePlcConnectStart(sender As Object, e As Common.PlcComEventArgs) Handles ModbusRTU.ConnectionEstablished, ModbusTCP_IP.ConnectionEstablished

        If ConnectState = 0 Then
            ConnectionStatus = "Erase_Button_Online"
            ConnectState = 1
        End If

    End Sub
    ''' <summary>
    ''' When online, the first tick after ConnectState becomes 1 shows the Connect image. The second
    ''' tick shows the other image and drops back to the disconnect state. The icon therefore
    ''' returns to online only if another driver event arrives after that.
    ''' </summary>
    Private Sub MonitorConnection(sender As Object, e As EventArgs) Handles ConnectionTimer.Tick

        If ConnectionStatus = "Erase_Button_Online" Then
            If ConnectState = 1 Then
                _retryCount += 1
                If _retryCount = 1 Then
                    imgConnect.Image = ImageResources.Connect
                ElseIf _retryCount = 2 Then
                    imgConnect.Image = ImageResources.BitmapResource10()
                    _retryCount = 0
                    ConnectState = 0
                    ConnectionStatus = "Disconnect_Erase_Button"
                    ReconnectPending = 1
                End If
            End If
        ElseIf ConnectionStatus = "Disconnect_Erase_Button" Then


            ' ReconnectPending makes this branch act on one tick only. Later ticks in the
            ' disconnect state leave the image alone until a driver event sets the online state
            ' again.
            If ReconnectPending = 1 Then
                imgConnect.Image = ImageResources.BitmapResource10()
                ReconnectPending = 0
                ConnectState = 0
            End If
        End If
    End Sub
#End Region

#Region "Generate Log File"
    Public Sub GenerateLogginFile(ByVal Path As String)
        ' Path and LogFileName are concatenated directly, so Path must end with a separator for
        ' the file to land inside the directory.
        If Not Directory.Exists(Path) Then
            Directory.CreateDirectory(Path)
        End If
        ' File.Create empties an existing log. Dispose releases the handle so that WriteLogText
        ' can open the file.
        File.Create(Path + LogFileName).Dispose()
    End Sub
    Public Sub WriteLogText(ByVal Path As String, ByVal value As String)
        ' TimeStamp is a shared field that this call refreshes, so it must run before the line is
        ' built.
        GetTimeAndDate()
        ' Opening in append mode creates the file if it is missing. Each call opens and closes the
        ' file, so no handle is held between writes.
        Dim sw As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path + LogFileName, True)
        ' Nothing is added between the stamp and the text, so any separator must come from the
        ' format string.
        sw.WriteLine(TimeStamp + value)
        sw.Close()
    End Sub
    Public Sub GetTimeAndDate()
        ' The format pattern comes from Language_option(3308) rather than being fixed here.
        TimeStamp = DateTime.Now.ToString(Language_option(3308))
    End Sub
#End Region

#Region "Button Momentary Navigator  Screen "

    Private Sub OnButtonNameClick(ByVal sender As Object, ByVal e As EventArgs) Handles MomentaryButton9.Click, MomentaryButton8.Click, MomentaryButton7.Click, MomentaryButton6.Click, MomentaryButton5.Click, MomentaryButton4.Click, MomentaryButton3.Click, MomentaryButton24.Click, MomentaryButton23.Click, MomentaryButton22.Click, MomentaryButton21.Click, MomentaryButton20.Click, MomentaryButton19.Click, MomentaryButton18.Click, MomentaryButton17.Click, MomentaryButton16.Click, MomentaryButton15.Click, MomentaryButton14.Click, MomentaryButton13.Click, MomentaryButton12.Click, MomentaryButton11.Click, MomentaryButton10.Click, MomentaryButton2.Click, MomentaryButton1.Click

        Dim Button As MomentaryButton
        ' All 24 momentary buttons share this handler, so the control's Name is what tells them
        ' apart in the log.
        Button = CType(sender, MomentaryButton)
        LogButtonPress(Button.Name)
        Splash.timer = 0
    End Sub
#End Region

End Class
