' Partial form logic that turns user picks into PLC address strings taken from the project's
' resources, and then either reads from that address or binds display and edit controls to it. A
' click on an LED picture box is routed by the control's Name through SelectPlCAddressForSR300DG,
' which stores the address in the shared _plcAddress field before calling ReadFromRTU. The DI
' combo's selected index is mapped to one address, which is set on both txtDI and lblDI. The
' debounce-time combo is filled by LoadCombocmbDI_DebounceTime from one of two lists picked by a
' type string, and its selected index is passed to setDIPLCAddressDI_DebounceTime.
Partial Public Class frmSetting_TCPIP
    Inherits Form

#Region "Global Variables"

#End Region




#Region "Add PictureBox Handler"

    Private Sub OnLedLabelClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles A.Click, B.Click, C.Click, EF.Click, LED_Remote.Click, LED_Local.Click, LED_Open.Click, LED_Close.Click, Section_Trip.Click, Low_Gas.Click, CB1_Opened.Click, CB1_Closed.Click, Hot_Line.Click, Battery__Alarm.Click, DC__Alarm.Click, AC__Alarm.Click, Handle_Locked.Click, Cync_Chk.Click
        ' All three labels are cleared before anything else. If the clicked name matches no case,
        ' they stay blank instead of showing the previous LED's data.
        lblLedState.Text = ""
        lblValue.Text = ""
        lblLedText.Text = ""


        ' CType throws InvalidCastException if a control other than a PictureBox is ever added to
        ' the Handles list.
        Dim _PictureBox As PictureBox = CType(sender, PictureBox)

        ' The designer Name of the control is both the text shown to the user and the key used for
        ' the address lookup. Renaming a control in the designer silently breaks its Select Case
        ' match below.
        lblLedText.Text = _PictureBox.Name.ToString()

        Dim str As String = _PictureBox.Name.ToString()


        ' The name string is passed ByRef to match the callee's signature. The callee only reads
        ' it.
        Call SelectPlCAddressForSR300DG(str)

    End Sub

    ''' <summary>
    ''' Cases are tested from top to bottom and the first match wins. A name with no matching case
    ''' leaves _plcAddress unchanged and reads nothing. Each matching branch overwrites the shared
    ''' _plcAddress field before calling ReadFromRTU, so the field always holds the address of the
    ''' most recently clicked LED.
    ''' </summary>
    Public Sub SelectPlCAddressForSR300DG(ByRef name As String)
        Select Case name
            Case "A"
                _plcAddress = My.Resources.str170306
                Call ReadFromRTU(_plcAddress)

            Case "B"
                _plcAddress = My.Resources.str170320
                Call ReadFromRTU(_plcAddress)

            Case "C"
                _plcAddress = My.Resources.str170334
                Call ReadFromRTU(_plcAddress)

            Case "EF"
                _plcAddress = My.Resources.str170348
                Call ReadFromRTU(_plcAddress)

            Case "LED_Remote"
                _plcAddress = My.Resources.str170362
                Call ReadFromRTU(_plcAddress)

            Case "LED_Local"
                _plcAddress = My.Resources.str170376
                Call ReadFromRTU(_plcAddress)

            Case "LED_Open"
                _plcAddress = My.Resources.str170390
                Call ReadFromRTU(_plcAddress)

            Case "LED_Close"
                _plcAddress = My.Resources.str170404
                Call ReadFromRTU(_plcAddress)

            Case "Section_Trip"
                _plcAddress = My.Resources.str170418
                Call ReadFromRTU(_plcAddress)

            Case "Low_Gas"
                _plcAddress = My.Resources.str170432
                Call ReadFromRTU(_plcAddress)

            Case "CB1_Opened"
                _plcAddress = My.Resources.str170446
                Call ReadFromRTU(_plcAddress)

            Case "CB1_Closed"
                _plcAddress = My.Resources.str170460
                Call ReadFromRTU(_plcAddress)

            Case "Hot_Line"
                _plcAddress = My.Resources.str170474
                Call ReadFromRTU(_plcAddress)

            Case "Battery__Alarm"
                _plcAddress = My.Resources.str170488
                Call ReadFromRTU(_plcAddress)

            Case "DC__Alarm"
                _plcAddress = My.Resources.str170502
                Call ReadFromRTU(_plcAddress)

            ' This case compares against the runtime value of a resource string rather than a
            ' literal. Which control name reaches it therefore depends on that resource's content,
            ' and an earlier case with the same text would take the match first.
            Case My.Resources.str74448
                _plcAddress = My.Resources.str170992
                Call ReadFromRTU(_plcAddress)

            Case "AC__Alarm"
                _plcAddress = My.Resources.str170516
                Call ReadFromRTU(_plcAddress)

            Case "Handle_Locked"
                _plcAddress = My.Resources.str170530
                Call ReadFromRTU(_plcAddress)

            Case "Cync_Chk"
                _plcAddress = My.Resources.str170544
                Call ReadFromRTU(_plcAddress)
            ' No control in the click handler's Handles list has this name. The branch runs only
            ' when a caller passes "_Reclosing" to this method directly.
            Case "_Reclosing"
                _plcAddress = My.Resources.str170558
                Call ReadFromRTU(_plcAddress)
        End Select
    End Sub

#End Region

#Region "DI ConfigurationPLC Address Handler"
    ''' <summary>
    ''' The guard skips SelectedIndex = -1, which occurs when the selection is cleared or the items
    ''' are reset. Passing -1 on would simply match no case in setDIPLCAddressDI.
    ''' </summary>
    Private Sub OnDiComboSelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDI.SelectedIndexChanged
        If cmbDI.SelectedIndex > -1 Then
            Dim sIndex As Integer = cmbDI.SelectedIndex
            Dim sValue As Object = cmbDI.SelectedItem

            Call setDIPLCAddressDI(sIndex)
            ' The displayed value is blanked after the address changes, so a reading from the
            ' previously selected DI is not shown against the new one.
            lblDI.Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Indices 0 to 4 each map to one address. Any other index leaves both controls on their
    ''' previous address. The same address goes to the text box's write target and the label's read
    ''' target, so the edit box writes to the same point that the label displays.
    ''' </summary>
    Public Sub setDIPLCAddressDI(ByRef sindex As Integer)

        Select Case sindex
            Case 0
                txtDI.PLCAddressWriteValue.PLCAddress = My.Resources.str171062
                lblDI.PLCAddressValue = My.Resources.str171062

            Case 1
                txtDI.PLCAddressWriteValue.PLCAddress = My.Resources.str171076
                lblDI.PLCAddressValue = My.Resources.str171076


            Case 2
                txtDI.PLCAddressWriteValue.PLCAddress = My.Resources.str171090
                lblDI.PLCAddressValue = My.Resources.str171090


            Case 3
                txtDI.PLCAddressWriteValue.PLCAddress = My.Resources.str171104
                lblDI.PLCAddressValue = My.Resources.str171104


            Case 4
                txtDI.PLCAddressWriteValue.PLCAddress = My.Resources.str171118
                lblDI.PLCAddressValue = My.Resources.str171118


        End Select

    End Sub

#End Region

#Region "DI_Debounce Time PLC Address Handler"
    ''' <summary>
    ''' The combo's index, not its text, is what gets passed on. The position of each entry added by
    ''' LoadCombocmbDI_DebounceTime therefore decides which address is chosen.
    ''' </summary>
    Private Sub cmbDI_DebounceTime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDI_DebounceTime.SelectedIndexChanged

        If cmbDI_DebounceTime.SelectedIndex > -1 Then
            Dim sIndex As Integer = cmbDI_DebounceTime.SelectedIndex
            Dim sValue As Object = cmbDI_DebounceTime.SelectedItem

            Call setDIPLCAddressDI_DebounceTime(sIndex)
            ' The stale value is cleared after the address is switched, in the same way as the DI
            ' handler.
            lblDI_DebounceTime.Value = ""
        End If

    End Sub

#End Region


#Region "LoadcombovaluesDItime"

    ''' <summary>
    ''' Items are appended without clearing the combo first, so the combo must be empty when this
    ''' runs or the entries repeat. Both lists have the same length, so the same index range reaches
    ''' setDIPLCAddressDI_DebounceTime whichever list is used.
    ''' </summary>
    Public Sub LoadCombocmbDI_DebounceTime(ByVal type As String)
        Dim List = New List(Of String)(New String() {My.Resources.str171132, My.Resources.str171172, My.Resources.str171212, My.Resources.str171252, My.Resources.str171292, My.Resources.str171332, My.Resources.str171292, My.Resources.str171372, My.Resources.str171412, My.Resources.str171452, My.Resources.str171492, My.Resources.str171534, My.Resources.str171576, My.Resources.str171618, My.Resources.str171660, My.Resources.str171702, My.Resources.str171744, My.Resources.str171786, My.Resources.str171828, My.Resources.str171870, My.Resources.str171912, My.Resources.str171954, My.Resources.str171996, My.Resources.str172038, My.Resources.str172080, My.Resources.str172122, My.Resources.str172164, My.Resources.str172206, My.Resources.str172248, My.Resources.str172290, My.Resources.str172332, My.Resources.str172374, My.Resources.str172416, My.Resources.str172458, My.Resources.str172500, My.Resources.str172542, My.Resources.str172584, My.Resources.str172626, My.Resources.str172668, My.Resources.str172710, My.Resources.str172752, My.Resources.str172794, My.Resources.str172836, My.Resources.str172878, My.Resources.str172920, My.Resources.str172962, My.Resources.str173004, My.Resources.str173046})

        ' This list matches List at most positions but differs at index 6 and at indices 16
        ' through 22. A given SelectedIndex therefore shows different text depending on which list
        ' was loaded.
        Dim list2 = New List(Of String)(New String() { _
                                                            My.Resources.str171132, _
                                                            My.Resources.str171172, _
                                                            My.Resources.str171212, _
                                                            My.Resources.str171252, _
                                                            My.Resources.str171292, _
                                                            My.Resources.str171332, _
                                                            My.Resources.str173088, _
                                                            My.Resources.str171372, _
                                                            My.Resources.str171412, _
                                                            My.Resources.str171452, _
                                                            My.Resources.str171492, _
                                                            My.Resources.str171534, _
                                                            My.Resources.str171576, _
                                                            My.Resources.str171618, _
                                                            My.Resources.str171660, _
                                                            My.Resources.str171702, _
                                                            My.Resources.str194618, _
                                                            My.Resources.str173180, _
                                                            My.Resources.str173238, _
                                                            My.Resources.str173292, _
                                                            My.Resources.str173336, _
                                                            My.Resources.str173382, _
                                                            My.Resources.str173434, _
                                                            My.Resources.str172038, _
                                                            My.Resources.str172080, _
                                                            My.Resources.str172122, _
                                                            My.Resources.str172164, _
                                                            My.Resources.str172206, _
                                                            My.Resources.str172248, _
                                                            My.Resources.str172290, _
                                                            My.Resources.str172332, _
                                                            My.Resources.str172374, _
                                                            My.Resources.str172416, _
                                                            My.Resources.str172458, _
                                                            My.Resources.str172500, _
                                                            My.Resources.str172542, _
                                                            My.Resources.str172584, _
                                                            My.Resources.str172626, _
                                                            My.Resources.str172668, _
                                                            My.Resources.str172710, _
                                                            My.Resources.str172752, _
                                                            My.Resources.str172794, _
                                                            My.Resources.str172836, _
                                                            My.Resources.str172878, _
                                                            My.Resources.str172920, _
                                                            My.Resources.str172962, _
                                                            My.Resources.str173004, _
                                                          My.Resources.str173046})


        ' Each "type = X = True" parses as "(type = X) = True", so it is a plain equality test. Or
        ' evaluates both sides, then list2 is used when type equals either of the two resource
        ' strings. For example, a type equal to the str4222 resource loads list2. Any other type,
        ' including an empty one, falls through to List.
        If type = My.Resources.str5194 = True Or type = My.Resources.str4222 = True Then
            For x As Integer = 0 To list2.Count - 1
                cmbDI_DebounceTime.Items.Add(list2(x))
            Next
        Else
            ' The fallback loop loads List in order, so its indices line up one-to-one with the
            ' combo's SelectedIndex.
            For x As Integer = 0 To List.Count - 1
                cmbDI_DebounceTime.Items.Add(List(x))
            Next
        End If


    End Sub

#End Region

End Class
