' Lets the operator choose which PLC values a set of display and input controls show, by changing
' the controls' PLC addresses at run time. Clicking one of 27 selector buttons highlights it,
' stores its caption, and DispatchButtonAction turns the caption into a slot number. That slot
' number picks one of two panels and re-addresses that panel's controls. For the first panel,
' SetPanelAddresses computes a contiguous block of 66 addresses from the slot number. It binds
' each KeyboardInput/BasicLabel pair to one address, so every shown value can also be written
' back. Two index-driven helpers do the same for single open-status and dead-band controls, using
' address tables held by DO_HMI_Window, and a ValueChanged handler shows negative open-status
' readings as unsigned 16-bit numbers.
Imports System.Text.RegularExpressions 'Imports the ExpReg
Imports AdvancedHMIDrivers
Imports System.Windows.Forms ' for using in textbox
Imports System.Management
Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form
#Region "Buttons Functions"

    ''' <summary>
    ''' Points the open-status input and label at the given entry of DO_HMI_Window.PLCDO_OpenStatus,
    ''' so the text box writes to the same address the label reads. Only indexes 0 to 11 are
    ''' handled. Any other index matches no Case and leaves both controls on their previous address.
    ''' The index is passed ByRef but is never changed here.
    ''' </summary>
    Sub setDIPLCAddressDO_OpenStatusn(ByRef index As Integer)
        Select Case index

            Case 0
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCDO_OpenStatus(0)
                lblDO_OpenStatus.PLCAddressValue = DO_HMI_Window.PLCDO_OpenStatus(0)
            Case 1
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCDO_OpenStatus(1)
                lblDO_OpenStatus.PLCAddressValue = DO_HMI_Window.PLCDO_OpenStatus(1)
            Case 2
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCDO_OpenStatus(2)
                lblDO_OpenStatus.PLCAddressValue = DO_HMI_Window.PLCDO_OpenStatus(2)
            Case 3
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCDO_OpenStatus(3)
                lblDO_OpenStatus.PLCAddressValue = DO_HMI_Window.PLCDO_OpenStatus(3)
            Case 4
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCDO_OpenStatus(4)
                lblDO_OpenStatus.PLCAddressValue = DO_HMI_Window.PLCDO_OpenStatus(4)
            Case 5
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCDO_OpenStatus(5)
                lblDO_OpenStatus.PLCAddressValue = DO_HMI_Window.PLCDO_OpenStatus(5)
            Case 6
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCDO_OpenStatus(6)
                lblDO_OpenStatus.PLCAddressValue = DO_HMI_Window.PLCDO_OpenStatus(6)
            Case 7
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCDO_OpenStatus(7)
                lblDO_OpenStatus.PLCAddressValue = DO_HMI_Window.PLCDO_OpenStatus(7)
            Case 8
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCDO_OpenStatus(8)
                lblDO_OpenStatus.PLCAddressValue = DO_HMI_Window.PLCDO_OpenStatus(8)
            Case 9
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCDO_OpenStatus(9)
                lblDO_OpenStatus.PLCAddressValue = DO_HMI_Window.PLCDO_OpenStatus(9)
            Case 10
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCDO_OpenStatus(10)
                lblDO_OpenStatus.PLCAddressValue = DO_HMI_Window.PLCDO_OpenStatus(10)
            Case 11
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCDO_OpenStatus(11)
                lblDO_OpenStatus.PLCAddressValue = DO_HMI_Window.PLCDO_OpenStatus(11)


        End Select
    End Sub
    ''' <summary>
    ''' Runs whenever the open-status label receives a new value. Empty text is skipped. Otherwise
    ''' the text must hold an integer for Convert.ToInt32 to accept it.
    ''' </summary>
    Private Sub NormalizeDoOpenStatusValue(sender As Object, e As EventArgs) Handles lblDO_OpenStatus.ValueChanged
        If lblDO_OpenStatus.Text <> "" Then
            Dim test As Integer = Convert.ToInt32(lblDO_OpenStatus.Text)
            If (test < 0) Then
                ' Adding 65536 shows a negative signed 16-bit word as its unsigned value: -1
                ' becomes 65535 and -32768 becomes 32768, while readings from 0 to 32767 are left
                ' as read.
                Me.lblDO_OpenStatus.Text = CStr(test + 65536)
            End If
        End If
    End Sub
    ''' <summary>
    ''' SelectedIndex is -1 when nothing is selected, and the guard keeps that value away from the
    ''' address switch. The selected position is used directly as the table index, so the combo
    ''' box's item order must match the order of DO_HMI_Window.PLCAI_DeadBand.
    ''' </summary>
    Private Sub OnAiDeadBandSelectionChanged(sender As Object, e As EventArgs) Handles cmbAI_DeadBand.SelectedIndexChanged
        If cmbAI_DeadBand.SelectedIndex > -1 Then
            Dim selectedIndex As Integer
            selectedIndex = cmbAI_DeadBand.SelectedIndex
            Dim selectedValue As Object = cmbAI_DeadBand.SelectedItem
            setDIPLCAddressAI_DeadBand(selectedIndex)
            ' Clearing the label after re-addressing keeps the figure read from the previously
            ' selected address from being left on screen beside the new selection.
            lblAI_DeadBand.Value = ""
        End If

    End Sub
    ''' <summary>
    ''' Follows the same pattern as the open-status helper, over the dead-band table. Indexes 0 to
    ''' 15 bind txtAI_DeadBand's write address and lblAI_DeadBand's read address to the same
    ''' PLCAI_DeadBand entry, and any other index leaves both unchanged.
    ''' </summary>
    Sub setDIPLCAddressAI_DeadBand(ByRef index As Integer)
        Select Case index

            Case 0
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(0)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(0)
            Case 1
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(1)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(1)
            Case 2
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(2)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(2)
            Case 3
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(3)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(3)
            Case 4
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(4)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(4)
            Case 5
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(5)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(5)
            Case 6
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(6)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(6)
            Case 7
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(7)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(7)
            Case 8
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(8)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(8)
            Case 9
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(9)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(9)
            Case 10
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(10)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(10)
            Case 11
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(11)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(11)
            Case 12
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(12)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(12)
            Case 13
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(13)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(13)
            Case 14
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(14)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(14)
            Case 15
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = DO_HMI_Window.PLCAI_DeadBand(15)
                lblAI_DeadBand.PLCAddressValue = DO_HMI_Window.PLCAI_DeadBand(15)

        End Select
    End Sub
    ''' <summary>
    ''' Resets the 27 selector buttons, Button2 through Button28, to unselected silver and then
    ''' paints Button2 green, so Button2 appears as the current choice afterwards. Only colours
    ''' change. Button2's action is not dispatched and no control is re-addressed.
    ''' </summary>
    Sub deffultButtonColor()
        Dim buttons() As Button = {Button2, Button3, Button4, Button5, Button6, Button7, Button8, Button9, Button10, Button11, Button12, Button13, Button14, Button15, Button16, Button17, Button18, Button19, Button20, Button21, Button22, Button23, Button24, Button25, Button26, Button27, Button28}
        Dim cnt As Integer
        For cnt = 0 To buttons.Length - 1 Step 1
            buttons(cnt).BackColor = Color.Silver
        Next cnt
        Button2.BackColor = Color.Green
    End Sub
    ''' <summary>
    ''' Shared Click handler for all 27 selector buttons. Every control inside panlButtons, not only
    ''' these buttons, is set back to silver before the clicked one turns green. The caption, not
    ''' the control name, decides what happens next. A caption edited in the designer must still
    ''' match a Case in DispatchButtonAction, or the click will only change colours.
    ''' </summary>
    Private Sub OnPanelButtonClick(sender As Object, e As EventArgs) Handles Button2.Click, Button3.Click, Button17.Click, Button4.Click, Button18.Click, Button5.Click, Button19.Click, Button6.Click, Button20.Click, Button7.Click, Button21.Click, Button13.Click, Button22.Click, Button12.Click, Button23.Click, Button11.Click, Button24.Click, Button10.Click, Button25.Click, Button9.Click, Button26.Click, Button8.Click, Button27.Click, Button16.Click, Button28.Click, Button15.Click, Button14.Click
        ClearLabels()
        For Each ctl As Control In (panlButtons.Controls)
            ctl.BackColor = Color.Silver
        Next ctl
        DirectCast(sender, Control).BackColor = Color.Green
        ' DirectCast to Button holds because every event in the Handles list is a Button Click.
        ' The caption is kept in _pendingInput and then passed on for dispatch.
        Dim btn As Button = DirectCast(sender, Button)
        _pendingInput = btn.Text
        DispatchButtonAction(_pendingInput)
    End Sub
    ''' <summary>
    ''' Turns a caption into a slot number from 0 to 26, in caption order. The first 17 captions
    ''' (twelve DO items, the dead band and AI inputs 1 to 4) show the first panel and get a
    ''' computed address block from SetPanelAddresses. The remaining ten (momentary values of AI
    ''' inputs 5 to 8 and sensor types 1 to 6) show the second panel and go through
    ''' SetLabelsAndTextBoxsForOtherPanel. In every case the panel is switched before any address
    ''' changes, and an unknown caption leaves panels and addresses as they were.
    ''' </summary>
    Private Sub DispatchButtonAction(ByRef searchValue As String)
        Select Case searchValue


            Case "DO - Open status"
                visibelPanel(1)

                SetPanelAddresses(0)
            Case "DO - Close status"
                visibelPanel(1)

                SetPanelAddresses(1)
            Case "DO - Release status"
                visibelPanel(1)

                SetPanelAddresses(2)
            Case "DO - Local status"
                visibelPanel(1)

                SetPanelAddresses(3)
            Case "DO - Lock status"
                visibelPanel(1)

                SetPanelAddresses(4)
            Case "DO - Unlock status"
                visibelPanel(1)

                SetPanelAddresses(5)
            Case "DO - Power status"
                visibelPanel(1)

                SetPanelAddresses(6)
            Case "DO - Output 1 - Force state"
                visibelPanel(1)

                SetPanelAddresses(7)
            Case "DO - Output 2 - Force state"
                visibelPanel(1)

                SetPanelAddresses(8)
            Case "DO - Output 3 - Force state"
                visibelPanel(1)

                SetPanelAddresses(9)
            Case "DO - Output 4 - Force state"
                visibelPanel(1)

                SetPanelAddresses(10)
            Case "DO - Communication error state"
                visibelPanel(1)

                SetPanelAddresses(11)
            Case "AI - Dead band"
                visibelPanel(1)

                ' "AI - Dead band" re-addresses the whole first panel from slot 12. It does not
                ' touch txtAI_DeadBand, which the combo box drives instead.
                SetPanelAddresses(12)
            Case "AI - Input 1 - Momentary value"
                visibelPanel(1)

                SetPanelAddresses(13)
            Case "AI - Input 2 - Momentary value"
                visibelPanel(1)

                SetPanelAddresses(14)
            Case "AI - Input 3 - Momentary value"
                visibelPanel(1)

                SetPanelAddresses(15)
            Case "AI - Input 4 - Momentary value"
                visibelPanel(1)

                SetPanelAddresses(16)
            Case "AI - Input 5 - Momentary value"
                ' From here the slot number continues at 17, but it is handed to the second
                ' panel's routine rather than to SetPanelAddresses, so the 66-per-slot formula
                ' there is not used for these captions.
                visibelPanel(2)

                SetLabelsAndTextBoxsForOtherPanel(17)
            Case "AI - Input 6 - Momentary value"
                visibelPanel(2)

                SetLabelsAndTextBoxsForOtherPanel(18)
            Case "AI - Input 7 - Momentary value"
                visibelPanel(2)

                SetLabelsAndTextBoxsForOtherPanel(19)
            Case "AI - Input 8 - Momentary value"
                visibelPanel(2)

                SetLabelsAndTextBoxsForOtherPanel(20)
            Case "AI - Input 1 - Sensor type for display"
                visibelPanel(2)

                SetLabelsAndTextBoxsForOtherPanel(21)
            Case "AI - Input 2 - Sensor type for display"
                visibelPanel(2)

                SetLabelsAndTextBoxsForOtherPanel(22)
            Case "AI - Input 3 - Sensor type for display"
                visibelPanel(2)

                SetLabelsAndTextBoxsForOtherPanel(23)
            Case "AI - Input 4 - Sensor type for display"
                visibelPanel(2)

                SetLabelsAndTextBoxsForOtherPanel(24)
            Case "AI - Input 5 - Sensor type for display"
                visibelPanel(2)

                SetLabelsAndTextBoxsForOtherPanel(25)
            Case "AI - Input 6 - Sensor type for display"
                visibelPanel(2)

                SetLabelsAndTextBoxsForOtherPanel(26)
        End Select




    End Sub
    ''' <summary>
    ''' Number 1 shows Panl1To17Slave and number 2 shows Panl18To27Slave, and each choice hides the
    ''' other panel. Any other number leaves both panels' visibility as it was.
    ''' </summary>
    Sub visibelPanel(ByVal numberOfPanel As Integer)
        Select Case numberOfPanel
            Case 1
                Panl1To17Slave.Visible = True
                Panl18To27Slave.Visible = False
            Case 2
                Panl1To17Slave.Visible = False
                Panl18To27Slave.Visible = True

        End Select
    End Sub
    ''' <summary>
    ''' Binds the first panel's 66 KeyboardInput/BasicLabel pairs to one contiguous block of 66
    ''' addresses chosen by RefNumber. Each pair gets the same number as both its write address and
    ''' its read address, so each label shows the register its input box writes.
    ''' </summary>
    Private Sub SetPanelAddresses(ByRef RefNumber As Integer)

        Dim KeyboardInputs() As AdvancedHMIControls.KeyboardInput = {KeyboardInput500, KeyboardInput501, KeyboardInput502, KeyboardInput503, KeyboardInput504, KeyboardInput505, KeyboardInput506, KeyboardInput507, KeyboardInput508, KeyboardInput509, KeyboardInput510, KeyboardInput511, KeyboardInput512, KeyboardInput513, KeyboardInput514, KeyboardInput515, KeyboardInput516, KeyboardInput517, KeyboardInput518, KeyboardInput519, KeyboardInput520, KeyboardInput521, KeyboardInput522, KeyboardInput523, KeyboardInput524, KeyboardInput525, KeyboardInput526, KeyboardInput527, KeyboardInput528, KeyboardInput529, KeyboardInput530, KeyboardInput531, KeyboardInput532, KeyboardInput533, KeyboardInput534, KeyboardInput535, KeyboardInput536, KeyboardInput537, KeyboardInput538, KeyboardInput539, KeyboardInput540, KeyboardInput541, KeyboardInput542, KeyboardInput543, KeyboardInput544, KeyboardInput545, KeyboardInput546, KeyboardInput547, KeyboardInput548, KeyboardInput549, KeyboardInput550, KeyboardInput551, KeyboardInput552, KeyboardInput553, KeyboardInput554, KeyboardInput555, KeyboardInput556, KeyboardInput557, KeyboardInput558, KeyboardInput559, KeyboardInput560, KeyboardInput561, KeyboardInput562, KeyboardInput563, KeyboardInput564, KeyboardInput565}
        Dim BasicLabels() As AdvancedHMIControls.BasicLabel = {BasicLabel500, BasicLabel501, BasicLabel502, BasicLabel503, BasicLabel504, BasicLabel505, BasicLabel506, BasicLabel507, BasicLabel508, BasicLabel509, BasicLabel510, BasicLabel511, BasicLabel512, BasicLabel513, BasicLabel514, BasicLabel515, BasicLabel516, BasicLabel517, BasicLabel518, BasicLabel519, BasicLabel520, BasicLabel521, BasicLabel522, BasicLabel523, BasicLabel524, BasicLabel525, BasicLabel526, BasicLabel527, BasicLabel528, BasicLabel529, BasicLabel530, BasicLabel531, BasicLabel532, BasicLabel533, BasicLabel534, BasicLabel535, BasicLabel536, BasicLabel537, BasicLabel538, BasicLabel539, BasicLabel540, BasicLabel541, BasicLabel542, BasicLabel543, BasicLabel544, BasicLabel545, BasicLabel546, BasicLabel547, BasicLabel548, BasicLabel549, BasicLabel550, BasicLabel551, BasicLabel552, BasicLabel553, BasicLabel554, BasicLabel555, BasicLabel556, BasicLabel557, BasicLabel558, BasicLabel559, BasicLabel560, BasicLabel561, BasicLabel562, BasicLabel563, BasicLabel564, BasicLabel565}
        Dim Address As Integer
        ' Blocks are 66 wide, matching the 66 controls, so consecutive slots sit side by side
        ' without overlap. For RefNumber 0 the block runs from 40736 to 40801, and RefNumber 1
        ' starts at 40802 (40736 + 66). RefNumber 16 gives 41792 (40736 + 1056) to 41857.
        Dim startAddress As Integer = 66 * (RefNumber) + 40736
        Dim cnt As Integer
        ' The loop bound comes from KeyboardInputs' length, and the same index is used into
        ' BasicLabels. Both arrays must therefore list their controls in matching order, and
        ' BasicLabels must have at least as many entries.
        For cnt = 0 To KeyboardInputs.Length - 1 Step 1
            Address = startAddress + cnt
            ' Address.ToString gives the plain decimal number, such as "40736" for the first pair
            ' of slot 0, and that string is stored in both controls.
            KeyboardInputs(cnt).PLCAddressWriteValue.PLCAddress = Address.ToString
            BasicLabels(cnt).PLCAddressValue = Address.ToString
        Next cnt
    End Sub


#End Region


End Class
