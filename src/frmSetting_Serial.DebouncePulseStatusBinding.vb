' Retargets paired editing and display controls on this settings form to PLC register addresses
' chosen by a zero-based index, so one text box and one label can serve many channels. Each
' address method maps an index to a five-digit address string. It writes that same string to the
' text box's write address and to the label's read address, so both stay on one register. Combo
' box handlers pass their selected index to the matching method and then blank the label's value.
' A separate handler shows negative close-status readings as their unsigned 16-bit equivalents.
Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

#Region "Public PLC Address"
    ''' <summary>
    ''' Points the debounce-time text box and label at one register. Index 0 to 47 maps to "40001"
    ''' through "40048", which is index plus 40001, so index 9 gives "40010". Any other index
    ''' matches no case and leaves both controls on whatever address they already had. The index is
    ''' passed by reference but is never assigned here.
    ''' </summary>
    Public Sub setDIPLCAddressDI_DebounceTime(ByRef index As Integer)
        Select Case index
            ' Both assignments in each case use the same string. If they differed, a value typed
            ' into the text box would go to one register while the label showed another.
            Case 0
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40001"
                lblDI_DebounceTime.PLCAddressValue = "40001"
            Case 1
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40002"
                lblDI_DebounceTime.PLCAddressValue = "40002"
            Case 2
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40003"
                lblDI_DebounceTime.PLCAddressValue = "40003"
            Case 3
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40004"
                lblDI_DebounceTime.PLCAddressValue = "40004"
            Case 4
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40005"
                lblDI_DebounceTime.PLCAddressValue = "40005"
            Case 5
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40006"
                lblDI_DebounceTime.PLCAddressValue = "40006"
            Case 6
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40007"
                lblDI_DebounceTime.PLCAddressValue = "40007"
            Case 7
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40008"
                lblDI_DebounceTime.PLCAddressValue = "40008"
            Case 8
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40009"
                lblDI_DebounceTime.PLCAddressValue = "40009"
            Case 9
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40010"
                lblDI_DebounceTime.PLCAddressValue = "40010"
            Case 10
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40011"
                lblDI_DebounceTime.PLCAddressValue = "40011"
            Case 11
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40012"
                lblDI_DebounceTime.PLCAddressValue = "40012"
            Case 12
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40013"
                lblDI_DebounceTime.PLCAddressValue = "40013"
            Case 13
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40014"
                lblDI_DebounceTime.PLCAddressValue = "40014"
            Case 14
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40015"
                lblDI_DebounceTime.PLCAddressValue = "40015"
            Case 15
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40016"
                lblDI_DebounceTime.PLCAddressValue = "40016"
            Case 16
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40017"
                lblDI_DebounceTime.PLCAddressValue = "40017"
            Case 17
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40018"
                lblDI_DebounceTime.PLCAddressValue = "40018"
            Case 18
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40019"
                lblDI_DebounceTime.PLCAddressValue = "40019"
            Case 19
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40020"
                lblDI_DebounceTime.PLCAddressValue = "40020"
            Case 20
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40021"
                lblDI_DebounceTime.PLCAddressValue = "40021"
            Case 21
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40022"
                lblDI_DebounceTime.PLCAddressValue = "40022"
            Case 22
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40023"
                lblDI_DebounceTime.PLCAddressValue = "40023"
            Case 23
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40024"
                lblDI_DebounceTime.PLCAddressValue = "40024"
            Case 24
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40025"
                lblDI_DebounceTime.PLCAddressValue = "40025"
            Case 25
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40026"
                lblDI_DebounceTime.PLCAddressValue = "40026"
            Case 26
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40027"
                lblDI_DebounceTime.PLCAddressValue = "40027"
            Case 27
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40028"
                lblDI_DebounceTime.PLCAddressValue = "40028"
            Case 28
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40029"
                lblDI_DebounceTime.PLCAddressValue = "40029"
            Case 29
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40030"
                lblDI_DebounceTime.PLCAddressValue = "40030"
            Case 30
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40031"
                lblDI_DebounceTime.PLCAddressValue = "40031"
            Case 31
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40032"
                lblDI_DebounceTime.PLCAddressValue = "40032"
            Case 32
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40033"
                lblDI_DebounceTime.PLCAddressValue = "40033"
            Case 33
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40034"
                lblDI_DebounceTime.PLCAddressValue = "40034"
            Case 34
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40035"
                lblDI_DebounceTime.PLCAddressValue = "40035"
            Case 35
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40036"
                lblDI_DebounceTime.PLCAddressValue = "40036"
            Case 36
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40037"
                lblDI_DebounceTime.PLCAddressValue = "40037"
            Case 37
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40038"
                lblDI_DebounceTime.PLCAddressValue = "40038"
            Case 38
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40039"
                lblDI_DebounceTime.PLCAddressValue = "40039"
            Case 39
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40040"
                lblDI_DebounceTime.PLCAddressValue = "40040"
            Case 40
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40041"
                lblDI_DebounceTime.PLCAddressValue = "40041"
            Case 41
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40042"
                lblDI_DebounceTime.PLCAddressValue = "40042"
            Case 42
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40043"
                lblDI_DebounceTime.PLCAddressValue = "40043"
            Case 43
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40044"
                lblDI_DebounceTime.PLCAddressValue = "40044"
            Case 44
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40045"
                lblDI_DebounceTime.PLCAddressValue = "40045"
            Case 45
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40046"
                lblDI_DebounceTime.PLCAddressValue = "40046"
            Case 46
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40047"
                lblDI_DebounceTime.PLCAddressValue = "40047"
            Case 47
                txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = "40048"
                ' This is the highest mapped index. There is no Case Else, so a larger range needs
                ' a new case for every added index.
                lblDI_DebounceTime.PLCAddressValue = "40048"
        End Select
    End Sub
#End Region
#Region "Digital output Setting"

    ''' <summary>
    ''' Runs each time the pulse-duration combo box selection changes, whether the user picks an
    ''' item or code sets SelectedIndex.
    ''' </summary>
    Private Sub PulseDurationSelectionChanged(ByVal e As Object, ByVal o As System.EventArgs) Handles cmbDO_PulseDuration.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, for example after the list is cleared.
        ' This guard keeps -1 out of the address method and leaves the controls and label
        ' untouched.
        If (cmbDO_PulseDuration.SelectedIndex > -1) Then
            Dim selectedindex As Integer = cmbDO_PulseDuration.SelectedIndex
            Dim msgItem = cmbDO_PulseDuration.SelectedItem
            ' The combo box's zero-based position is the index, so the order of the combo box
            ' items must match the case order in setDIPLCAddressDO_PulseDuration.
            setDIPLCAddressDO_PulseDuration(selectedindex)
            ' The address switch comes first and the label value is cleared after it, so a reading
            ' taken from the previously selected register does not stay on screen next to the new
            ' selection.
            lblDO_PulseDuration.Value = ""
        End If
    End Sub
    ''' <summary>
    ''' Maps pulse-duration index 0 to 11 onto twelve address strings starting at "40101". Indexes
    ''' outside that range change nothing. The strings are written out case by case rather than
    ''' computed, so look up an index's own case to find its address.
    ''' </summary>
    Public Sub setDIPLCAddressDO_PulseDuration(ByRef index As Integer)
        Select Case index
            Case 0
                ' Each case sets the text box's write address and the label's read address
                ' together, so editing and displaying use the same register.
                txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = "40101"
                lblDO_PulseDuration.PLCAddressValue = "40101"
            Case 1
                txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = "40102"
                lblDO_PulseDuration.PLCAddressValue = "40102"
            Case 2
                txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = "40104"
                lblDO_PulseDuration.PLCAddressValue = "40104"
            Case 3
                txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = "40105"
                lblDO_PulseDuration.PLCAddressValue = "40105"
            Case 4
                txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = "40106"
                lblDO_PulseDuration.PLCAddressValue = "40106"
            Case 5
                txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = "40107"
                lblDO_PulseDuration.PLCAddressValue = "40107"
            Case 6
                txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = "40108"
                lblDO_PulseDuration.PLCAddressValue = "40108"
            Case 7
                txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = "40109"
                lblDO_PulseDuration.PLCAddressValue = "40109"
            Case 8
                txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = "40110"
                lblDO_PulseDuration.PLCAddressValue = "40110"
            Case 9
                txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = "40111"
                lblDO_PulseDuration.PLCAddressValue = "40111"
            Case 10
                txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = "40112"
                lblDO_PulseDuration.PLCAddressValue = "40112"
            Case 11
                txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = "40113"
                ' Index 11 is the last mapped entry. A combo box with more than twelve items would
                ' leave the controls on their old address for the extra items.
                lblDO_PulseDuration.PLCAddressValue = "40113"
        End Select
    End Sub
    ''' <summary>
    ''' Follows the same flow as the pulse-duration handler, but for the close-status combo box. A
    ''' valid selection retargets the close-status controls, and then the label's value is cleared.
    ''' </summary>
    Private Sub CloseStatusSelectionChanged(ByVal e As Object, ByVal o As System.EventArgs) Handles cmbDO_CloseStatus.SelectedIndexChanged
        If (cmbDO_CloseStatus.SelectedIndex > -1) Then
            Dim selectedindex As Integer = cmbDO_CloseStatus.SelectedIndex
            Dim msgItem = cmbDO_CloseStatus.SelectedItem
            ' The selected position goes straight in as the index, so combo box item order must
            ' follow the case order in setDIPLCAddressDO_CloseStatusn.
            setDIPLCAddressDO_CloseStatusn(selectedindex)
            lblDO_CloseStatus.Value = ""
        End If
    End Sub
    ''' <summary>
    ''' Index 0 to 11 maps to "40115" through "40126", which is index plus 40115; for example, index
    ''' 4 gives "40119". Unmatched indexes leave the existing addresses in place.
    ''' </summary>
    Public Sub setDIPLCAddressDO_CloseStatusn(ByRef index As Integer)
        Select Case index
            Case 0
                ' The text box and the label get the same address, so a value written from the
                ' text box is the one the label reads back.
                txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = "40115"
                lblDO_CloseStatus.PLCAddressValue = "40115"
            Case 1
                txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = "40116"
                lblDO_CloseStatus.PLCAddressValue = "40116"
            Case 2
                txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = "40117"
                lblDO_CloseStatus.PLCAddressValue = "40117"
            Case 3
                txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = "40118"
                lblDO_CloseStatus.PLCAddressValue = "40118"
            Case 4
                txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = "40119"
                lblDO_CloseStatus.PLCAddressValue = "40119"
            Case 5
                txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = "40120"
                lblDO_CloseStatus.PLCAddressValue = "40120"
            Case 6
                txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = "40121"
                lblDO_CloseStatus.PLCAddressValue = "40121"
            Case 7
                txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = "40122"
                lblDO_CloseStatus.PLCAddressValue = "40122"
            Case 8
                txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = "40123"
                lblDO_CloseStatus.PLCAddressValue = "40123"
            Case 9
                txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = "40124"
                lblDO_CloseStatus.PLCAddressValue = "40124"
            Case 10
                txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = "40125"
                lblDO_CloseStatus.PLCAddressValue = "40125"
            Case 11
                txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = "40126"
                ' This is the last case. Any other index falls through the Select with no effect.
                lblDO_CloseStatus.PLCAddressValue = "40126"
        End Select
    End Sub
    ''' <summary>
    ''' Runs when the close-status label's value changes. It adjusts the label's displayed Text, not
    ''' its Value, and only when that text holds a negative number.
    ''' </summary>
    Private Sub NormalizeCloseStatusText(ByVal e As Object, ByVal o As System.EventArgs) Handles lblDO_CloseStatus.ValueChanged
        ' Skips empty text, because Convert.ToInt32 throws a FormatException on an empty string.
        If lblDO_CloseStatus.Text <> "" Then
            ' Text that is not an integer, or a number outside the Int32 range, also makes this
            ' call throw. Nothing in this handler catches that exception.
            Dim value As Integer = Convert.ToInt32(lblDO_CloseStatus.Text)
            ' Non-negative readings are left exactly as displayed. Only negative ones are
            ' rewritten.
            If value < 0 Then
                ' Adding 65536 reads the number as an unsigned 16-bit value: -1 becomes 65535 and
                ' -32768 becomes 32768. A value below -65536 would still be negative after this
                ' step.
                lblDO_CloseStatus.Text = CStr(value + 65536)
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Applies the same pattern to the open-status combo box. Its selected index goes to
    ''' setDIPLCAddressDO_OpenStatusn, and then the open-status label is cleared.
    ''' </summary>
    Private Sub cmbDO_OpenStatus_SelectedIndexChanged(ByVal e As Object, ByVal o As System.EventArgs) Handles cmbDO_OpenStatus.SelectedIndexChanged
        ' A -1 index, meaning nothing is selected, skips both the address call and the clearing of
        ' the label.
        If (cmbDO_OpenStatus.SelectedIndex > -1) Then
            Dim selectedindex As Integer = cmbDO_OpenStatus.SelectedIndex
            Dim msgItem = cmbDO_OpenStatus.SelectedItem
            setDIPLCAddressDO_OpenStatusn(selectedindex)
            ' The label is blanked only after the address call has run, as in the other two
            ' selection handlers.
            lblDO_OpenStatus.Value = ""
        End If
    End Sub
End Class
