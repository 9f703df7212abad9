' Ties clicks on LED indicator pictures and selections in two combo boxes to PLC address keys on
' this settings form. A click on an LED control clears three status labels and shows the control's
' name. It then maps that name to an address key, stores the key in _pendingAddress and passes it
' to ReadFromRTU. Choosing an item in cmbDI rebinds both the DI write box and the DI display label
' to one of five keys, while cmbDI_DebounceTime forwards its index to
' setDIPLCAddressDI_DebounceTime. LoadCombocmbDI_DebounceTime fills the debounce list, using a
' shorter list for types 50 and 51.
Partial Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    ''' <summary>
    ''' The first five keys bind the DI controls by combo index 0 to 4, and the rest are used by LED
    ''' cases in SelectPlCAddressForSR300DG.
    ''' </summary>
    Private Const Ansi_50P As String = "$Lang[Ansi_50P]"
    Private Const Ansi_50G As String = "$Lang[Ansi_50G]"
    Private Const Ansi_50NG As String = "$Lang[Ansi_50NG]"
    Private Const Ansi_51P As String = "$Lang[Ansi_51P]"
    Private Const Ansi_51G As String = "$Lang[Ansi_51G]"
    Private Const Low_gas_alarm As String = "$Lang[Low_gas_alarm]"
    Private Const REMORE As String = "$Lang[REMORE]"
    Private Const HOME_OPEN As String = "$Lang[HOME_OPEN]"
    Private Const HOME_CLOSE As String = "$Lang[HOME_CLOSE]"
    Private Const Battery_Alarm As String = "$Lang[Battery_Alarm]"

    Private Sub LedPictureClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CB1_Closed.Click, Cync_Chk.Click, Handle_Locked.Click, Low_Gas.Click, Section_Trip.Click, EF.Click, C.Click, B.Click, A.Click, LED_Close.Click, Hot_Line.Click, LED_Local.Click, LED_Remote.Click, LED_Open.Click, Battery__Alarm.Click, DC__Alarm.Click, CB1_Opened.Click, AC__Alarm.Click
        Dim name As String
        ' The labels are blanked first so nothing from the previously clicked LED stays visible.
        lblLedState.Text = ""
        lblValue.Text = ""
        lblLedText.Text = ""
        ' The sender is converted to PictureBox implicitly, so a sender of any other type would
        ' throw an InvalidCastException here.
        Dim obj As PictureBox = eventSender
        lblLedText.Text = obj.Name.ToString
        ' The control's Name is the key matched in SelectPlCAddressForSR300DG, so renaming a
        ' control breaks its mapping.
        name = obj.Name.ToString
        SelectPlCAddressForSR300DG(name)
    End Sub

    ''' <summary>
    ''' Each case stores the key in _pendingAddress and then hands it to ReadFromRTU. For example,
    ''' clicking EF stores the LED3 key. A name with no matching case leaves _pendingAddress
    ''' unchanged and reads nothing.
    ''' </summary>
    Public Sub SelectPlCAddressForSR300DG(ByRef name As String)
        Select Case name
            Case "A"
                _pendingAddress = "$Lang[LED0]"
                ReadFromRTU(_pendingAddress)
            Case "B"
                _pendingAddress = "$Lang[LED1]"
                ReadFromRTU(_pendingAddress)
            Case "C"
                _pendingAddress = "$Lang[LED2]"
                ReadFromRTU(_pendingAddress)
            Case "EF"
                _pendingAddress = "$Lang[LED3]"
                ReadFromRTU(_pendingAddress)
            Case "Section_Trip"
                _pendingAddress = "$Lang[Section_Trip]"
                ReadFromRTU(_pendingAddress)
            Case "CB1_Opened"
                _pendingAddress = "$Lang[CB1_Opened]"
                ReadFromRTU(_pendingAddress)
            Case "CB1_Closed"
                _pendingAddress = "$Lang[CB1_Closed]"
                ReadFromRTU(_pendingAddress)
            Case "Low_Gas"
                _pendingAddress = Low_gas_alarm
                ReadFromRTU(_pendingAddress)
            Case "Handle_Locked"
                _pendingAddress = "$Lang[Handle_locked]"
                ReadFromRTU(_pendingAddress)
            Case "LED_Local"
                _pendingAddress = "$Lang[LOCAL]"
                ReadFromRTU(_pendingAddress)
            Case "LED_Remote"
                _pendingAddress = REMORE
                ReadFromRTU(_pendingAddress)
            Case "AC__Alarm"
                _pendingAddress = "$Lang[AC_Alarm]"
                ReadFromRTU(_pendingAddress)
            Case "DC__Alarm"
                _pendingAddress = "$Lang[DC_Alarm]"
                ReadFromRTU(_pendingAddress)
            Case "Battery__Alarm"
                _pendingAddress = Battery_Alarm
                ReadFromRTU(_pendingAddress)
            Case "LED_Open"
                _pendingAddress = HOME_OPEN
                ReadFromRTU(_pendingAddress)
            Case "LED_Close"
                _pendingAddress = HOME_CLOSE
                ReadFromRTU(_pendingAddress)
        End Select
    End Sub

    Private Sub DIIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbDI.SelectedIndexChanged
        Dim sindex As Integer
        Dim str As Object
        ' SelectedIndex is -1 when nothing is selected, and then no rebinding happens.
        If cmbDI.SelectedIndex > -1 Then
            sindex = cmbDI.SelectedIndex
            str = cmbDI.SelectedItem
            setDIPLCAddressDI(sindex)
            ' The label is cleared after rebinding so it does not show the value read from the
            ' previous address.
            lblDI.Value = ""
        End If
    End Sub

    ''' <summary>
    ''' The write box and the display label get the same key, so what is written and what is shown
    ''' refer to one point. For example, index 3 gives both Ansi_51P. An index outside 0 to 4 keeps
    ''' the current binding.
    ''' </summary>
    Public Sub setDIPLCAddressDI(ByRef sindex As Integer)
        Select Case sindex
            Case 0
                txtDI.PLCAddressWriteValue.PLCAddress = Ansi_50P
                lblDI.PLCAddressValue = Ansi_50P
            Case 1
                txtDI.PLCAddressWriteValue.PLCAddress = Ansi_50G
                lblDI.PLCAddressValue = Ansi_50G
            Case 2
                txtDI.PLCAddressWriteValue.PLCAddress = Ansi_50NG
                lblDI.PLCAddressValue = Ansi_50NG
            Case 3
                txtDI.PLCAddressWriteValue.PLCAddress = Ansi_51P
                lblDI.PLCAddressValue = Ansi_51P
            Case 4
                txtDI.PLCAddressWriteValue.PLCAddress = Ansi_51G
                lblDI.PLCAddressValue = Ansi_51G
        End Select
    End Sub

    Private Sub DebounceTimeIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbDI_DebounceTime.SelectedIndexChanged
        Dim sindex As Integer
        Dim str As Object
        If cmbDI_DebounceTime.SelectedIndex > -1 Then
            sindex = cmbDI_DebounceTime.SelectedIndex
            str = cmbDI_DebounceTime.SelectedItem
            setDIPLCAddressDI_DebounceTime(sindex)
            ' This clearing matches DIIndexChanged, so the old debounce value is not shown under
            ' the new selection.
            lblDI_DebounceTime.Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Entries are appended without clearing Items, so a second call adds another copy of the list.
    ''' Each entry's position is the index later passed on by DebounceTimeIndexChanged.
    ''' </summary>
    Public Sub LoadCombocmbDI_DebounceTime(ByVal type As String)
        Dim arr As New List(Of String) From {"0секунда", "0.1секунда", "0.2секунда", "0.3секунда", "0.4секунда", "0.5секунда", "0.4секунда", "0.6секунда", "0.8секунда", "1секунда", "1.2секунда", "1.4секунда", "1.6секунда", "1.8секунда", "2секунда", "2.2секунда", "2.4секунда", "2.6секунда", "2.8секунда", "3секунда", "3.2секунда", "3.4секунда", "3.6секунда", "3.8секунда", "4секунда", "5секунда", "6секунда", "7секунда", "8секунда", "9секунда", "10секунда", "11секунда", "12секунда", "13секунда", "14секунда", "15секунда", "16секунда", "17секунда", "18секунда", "19секунда", "20секунда"}
        Dim arr68 As New List(Of String) From {"0секунда", "0.1секунда", "0.2секунда", "0.3секунда", "0.4секунда", "0.5секунда", "0.4секунда", "0.6секунда", "0.8секунда", "1секунда", "1.2секунда", "1.4секунда", "1.6секунда", "1.8секунда", "2секунда", "2.2секунда", "2.4секунда", "2.6секунда", "2.8секунда", "3секунда", "4секунда", "5секунда", "6секунда", "7секунда", "8секунда", "9секунда", "10секунда", "11секунда", "12секунда", "13секунда", "14секунда", "15секунда", "16секунда", "17секунда", "18секунда", "19секунда", "20секунда"}
        ' Types 50 and 51 get arr68, which lacks the 3.2 to 3.8 second steps. From index 20 on,
        ' the same index means a different time: index 20 is 4 seconds in arr68 but 3.2 seconds in
        ' arr. Any other type, including an empty one, uses arr.
        If type = "50" Or type = "51" Then
            For k As Integer = 0 To arr68.Count - 1
                cmbDI_DebounceTime.Items.Add(arr68.Item(k))
            Next
            ' Exit Sub stops the longer list from being appended as well.
            Exit Sub
        End If
        For k As Integer = 0 To arr.Count - 1
            cmbDI_DebounceTime.Items.Add(arr.Item(k))
        Next
    End Sub

#End Region
End Class
