' Points AdvancedHMI controls on this settings form at PLC addresses, based on a combo selection,
' an index, or which panel button was clicked. The index setters take one address string from
' StringTable and give it to both a write text box and a read label, so the value written and the
' value displayed refer to one address. A panel-button click highlights that button, stores its
' text in _selectedButtonText, and passes the text to DispatchButtonAction. DispatchButtonAction
' shows one of two panels and then retargets that panel's controls by a numeric index. A
' ValueChanged handler rewrites negative readings on the open-status label as their unsigned
' 16-bit value.
Imports Microsoft.VisualBasic

Imports AdvancedHMIDrivers
Imports Microsoft.Win32

Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles indexes 0 to 11; each picks one StringTable entry and writes it to both
    ''' txtDO_OpenStatus and lblDO_OpenStatus. Any other index matches no Case, so both controls
    ''' keep the address they already had. The ByRef argument is never modified.
    ''' </summary>
    Public Sub setDIPLCAddressDO_OpenStatusn(ByRef index As Integer)
        Select Case index

            Case 0
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174494)
                lblDO_OpenStatus.PLCAddressValue = StringTable.AZASnYCh9yq(174494)
            Case 1
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174508)
                lblDO_OpenStatus.PLCAddressValue = StringTable.AZASnYCh9yq(174508)
            Case 2
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174522)
                lblDO_OpenStatus.PLCAddressValue = StringTable.AZASnYCh9yq(174522)
            Case 3
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174536)
                lblDO_OpenStatus.PLCAddressValue = StringTable.AZASnYCh9yq(174536)
            Case 4
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174550)
                lblDO_OpenStatus.PLCAddressValue = StringTable.AZASnYCh9yq(174550)
            Case 5
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174564)
                lblDO_OpenStatus.PLCAddressValue = StringTable.AZASnYCh9yq(174564)
            Case 6
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174578)
                lblDO_OpenStatus.PLCAddressValue = StringTable.AZASnYCh9yq(174578)
            Case 7
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174592)
                lblDO_OpenStatus.PLCAddressValue = StringTable.AZASnYCh9yq(174592)
            Case 8
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174606)
                lblDO_OpenStatus.PLCAddressValue = StringTable.AZASnYCh9yq(174606)
            Case 9
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174620)
                lblDO_OpenStatus.PLCAddressValue = StringTable.AZASnYCh9yq(174620)
            Case 10
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174634)
                lblDO_OpenStatus.PLCAddressValue = StringTable.AZASnYCh9yq(174634)
            Case 11
                txtDO_OpenStatus.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174648)
                lblDO_OpenStatus.PLCAddressValue = StringTable.AZASnYCh9yq(174648)


        End Select

    End Sub

    ''' <summary>
    ''' Runs after each value change on lblDO_OpenStatus, so the label shows the register as
    ''' unsigned even though the value arrives as a signed integer.
    ''' </summary>
    Private Sub DoOpenStatusLabelValidate(sender As Object, e As EventArgs) Handles lblDO_OpenStatus.ValueChanged

        If lblDO_OpenStatus.Text <> "" Then
            ' Empty text is skipped above, and any other non-numeric text is left as it is.
            Dim value As Integer
            ' Adding 65536 maps a negative 16-bit value into 0..65535: -1 becomes 65535 and -32768
            ' becomes 32768. Zero and positive values fail the test and are not changed.
            If Integer.TryParse(lblDO_OpenStatus.Text, value) AndAlso value < 0 Then
                lblDO_OpenStatus.Text = CStr(value + 65536)
            End If
        End If

    End Sub

#Region "AI_DeadBand"
    ''' <summary>
    ''' A SelectedIndex of -1 means no item is selected, and it skips retargeting. Every other index
    ''' goes straight to setDIPLCAddressAI_DeadBand.
    ''' </summary>
    Private Sub AiDeadBandComboChanged(sender As Object, e As EventArgs) Handles cmbAI_DeadBand.SelectedIndexChanged
        If (cmbAI_DeadBand.SelectedIndex > -1) Then

            Dim index As Integer = cmbAI_DeadBand.SelectedIndex
            Dim selectedItem As Object = cmbAI_DeadBand.SelectedItem

            ' The new address is set first and the displayed value is cleared afterward, so the
            ' reading from the previously selected address is not left on screen under the new
            ' selection.
            Me.setDIPLCAddressAI_DeadBand(index)
            Me.lblAI_DeadBand.Value = ""

        End If
    End Sub

    ''' <summary>
    ''' Handles indexes 0 to 15, using the same pattern as the DO open-status setter. The write text
    ''' box and the read label get the same StringTable entry. An index outside 0..15 leaves both
    ''' addresses unchanged.
    ''' </summary>
    Public Sub setDIPLCAddressAI_DeadBand(ByRef index As Integer)
        Select Case index
            Case 0
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174662)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174662)
            Case 1
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174676)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174676)
            Case 2
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174690)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174690)
            Case 3
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174704)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174704)
            Case 4
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174718)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174718)
            Case 5
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174732)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174732)
            Case 6
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174746)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174746)
            Case 7
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174760)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174760)
            Case 8
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174774)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174774)
            Case 9
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174788)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174788)
            Case 10
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174802)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174802)
            Case 11
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174816)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174816)
            Case 12
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174830)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174830)
            Case 13
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174844)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174844)
            Case 14
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174858)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174858)
            Case 15
                txtAI_DeadBand.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(174872)
                lblAI_DeadBand.PLCAddressValue = StringTable.AZASnYCh9yq(174872)

        End Select
    End Sub


#End Region

#Region "DI"
    ''' <summary>
    ''' Resets Button2 through Button28 to the idle colour and then marks Button2 with the same
    ''' green that OnPanelButtonClick uses for the current selection. It only recolours the buttons:
    ''' it does not update _selectedButtonText or call DispatchButtonAction, so no panel or address
    ''' changes here.
    ''' </summary>
    Public Sub deffultButtonColor()
        For Each btn As Button In {Button2, Button3, Button4, Button5, Button6, Button7, Button8, Button9, Button10, Button11, Button12, Button13, Button14, Button15, Button16, Button17, Button18, Button19, Button20, Button21, Button22, Button23, Button24, Button25, Button26, Button27, Button28}
            btn.BackColor = Color.Silver
        Next

        Button2.BackColor = Color.Green
    End Sub

    ''' <summary>
    ''' One handler serves all 27 panel buttons. Which button was clicked is known only from sender,
    ''' and from there only its Text matters.
    ''' </summary>
    Private Sub OnPanelButtonClick(sender As Object, e As EventArgs) Handles Button2.Click, Button3.Click, Button17.Click, Button4.Click, Button18.Click, Button5.Click, Button19.Click, Button6.Click, Button20.Click, Button7.Click, Button21.Click, Button13.Click, Button22.Click, Button12.Click, Button23.Click, Button11.Click, Button24.Click, Button10.Click, Button25.Click, Button9.Click, Button26.Click, Button8.Click, Button27.Click, Button16.Click, Button28.Click, Button15.Click, Button14.Click
        ' ClearLabels is called before any retargeting, so the labels are cleared while they still
        ' point at the previous selection's addresses.
        Me.ClearLabels()
        Dim clickedButton As Button
        ' Every control in panlButtons is set to silver, not only the listed buttons, so that
        ' exactly one green highlight is left once the sender is coloured.
        For Each ctl As Control In Me.panlButtons.Controls
            ctl.BackColor = Color.Silver
        Next

        DirectCast(sender, Control).BackColor = Color.Green
        clickedButton = DirectCast(sender, Button)
        ' The button's Text is the dispatch key. Changing a button's caption changes which
        ' StringTable entry it matches, or makes it match none.
        _selectedButtonText = clickedButton.Text

        Call DispatchButtonAction(_selectedButtonText)
    End Sub

    ''' <summary>
    ''' Compares the text against StringTable entries in order, and the first match wins. Each match
    ''' first switches the visible panel and then sets addresses on that panel. Text that matches no
    ''' entry changes nothing, so the previous panel and addresses stay in place. The ByRef
    ''' parameter is only read.
    ''' </summary>
    Private Sub DispatchButtonAction(ByRef ButtonTextName As String)
        Select Case ButtonTextName


            ' The first seventeen entries select panel 1 and map to indexes 0 to 16 for
            ' SetKeyboardInputAddresses.
            Case StringTable.AZASnYCh9yq(71368)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(0)
            Case StringTable.AZASnYCh9yq(71386)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(1)
            Case StringTable.AZASnYCh9yq(71404)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(2)
            Case StringTable.AZASnYCh9yq(71422)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(3)
            Case StringTable.AZASnYCh9yq(71440)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(4)
            Case StringTable.AZASnYCh9yq(71458)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(5)
            Case StringTable.AZASnYCh9yq(71476)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(6)
            Case StringTable.AZASnYCh9yq(71494)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(7)
            Case StringTable.AZASnYCh9yq(71512)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(8)
            Case StringTable.AZASnYCh9yq(71530)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(9)
            Case StringTable.AZASnYCh9yq(71550)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(10)
            Case StringTable.AZASnYCh9yq(71570)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(11)
            Case StringTable.AZASnYCh9yq(71590)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(12)
            Case StringTable.AZASnYCh9yq(71610)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(13)
            Case StringTable.AZASnYCh9yq(71630)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(14)
            Case StringTable.AZASnYCh9yq(71650)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(15)
            Case StringTable.AZASnYCh9yq(71670)
                visibelPanel(1)
                Call SetKeyboardInputAddresses(16)
            ' The remaining ten entries select panel 2. They continue the count at indexes 17 to
            ' 26 instead of restarting at 0, and pass that index to
            ' SetLabelsAndTextBoxsForOtherPanel.
            Case StringTable.AZASnYCh9yq(71690)
                visibelPanel(2)
                Call SetLabelsAndTextBoxsForOtherPanel(17)
            Case StringTable.AZASnYCh9yq(71710)
                visibelPanel(2)
                Call SetLabelsAndTextBoxsForOtherPanel(18)
            Case StringTable.AZASnYCh9yq(71730)
                visibelPanel(2)
                Call SetLabelsAndTextBoxsForOtherPanel(19)
            Case StringTable.AZASnYCh9yq(71750)
                visibelPanel(2)
                Call SetLabelsAndTextBoxsForOtherPanel(20)
            Case StringTable.AZASnYCh9yq(71770)
                visibelPanel(2)
                Call SetLabelsAndTextBoxsForOtherPanel(21)
            Case StringTable.AZASnYCh9yq(71790)
                visibelPanel(2)
                Call SetLabelsAndTextBoxsForOtherPanel(22)
            Case StringTable.AZASnYCh9yq(71810)
                visibelPanel(2)
                Call SetLabelsAndTextBoxsForOtherPanel(23)
            Case StringTable.AZASnYCh9yq(71830)
                visibelPanel(2)
                Call SetLabelsAndTextBoxsForOtherPanel(24)
            Case StringTable.AZASnYCh9yq(71850)
                visibelPanel(2)
                Call SetLabelsAndTextBoxsForOtherPanel(25)
            Case StringTable.AZASnYCh9yq(71870)
                visibelPanel(2)
                Call SetLabelsAndTextBoxsForOtherPanel(26)
        End Select

    End Sub

    ''' <summary>
    ''' A value of 1 shows Panl1To17Slave, and a value of 2 shows Panl18To27Slave. Each case hides
    ''' the other panel, so after either call exactly one of the two is visible. Any other value
    ''' leaves both panels as they were.
    ''' </summary>
    Public Sub visibelPanel(ByVal numberOfPanel As Integer)
        Select Case numberOfPanel

            Case 1
                Me.Panl1To17Slave.Visible = True
                Me.Panl18To27Slave.Visible = False
            Case 2
                Me.Panl1To17Slave.Visible = False
                Me.Panl18To27Slave.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' Pairs 66 keyboard inputs with 66 labels by array position and gives each pair one
    ''' consecutive numeric address. The index selects which 66-address block is used.
    ''' </summary>
    Private Sub SetKeyboardInputAddresses(ByRef index As Integer)
        Dim keyboardInputs As AdvancedHMIControls.KeyboardInput() = {KeyboardInput500, KeyboardInput501, KeyboardInput502, KeyboardInput503, KeyboardInput504, KeyboardInput505, KeyboardInput506, KeyboardInput507, KeyboardInput508, KeyboardInput509, KeyboardInput510, KeyboardInput511, KeyboardInput512, KeyboardInput513, KeyboardInput514, KeyboardInput515, KeyboardInput516, KeyboardInput517, KeyboardInput518, KeyboardInput519, KeyboardInput520, KeyboardInput521, KeyboardInput522, KeyboardInput523, KeyboardInput524, KeyboardInput525, KeyboardInput526, KeyboardInput527, KeyboardInput528, KeyboardInput529, KeyboardInput530, KeyboardInput531, KeyboardInput532, KeyboardInput533, KeyboardInput534, KeyboardInput535, KeyboardInput536, KeyboardInput537, KeyboardInput538, KeyboardInput539, KeyboardInput540, KeyboardInput541, KeyboardInput542, KeyboardInput543, KeyboardInput544, KeyboardInput545, KeyboardInput546, KeyboardInput547, KeyboardInput548, KeyboardInput549, KeyboardInput550, KeyboardInput551, KeyboardInput552, KeyboardInput553, KeyboardInput554, KeyboardInput555, KeyboardInput556, KeyboardInput557, KeyboardInput558, KeyboardInput559, KeyboardInput560, KeyboardInput561, KeyboardInput562, KeyboardInput563, KeyboardInput564, KeyboardInput565}
        Dim labels As AdvancedHMIControls.BasicLabel() = {BasicLabel500, BasicLabel501, BasicLabel502, BasicLabel503, BasicLabel504, BasicLabel505, BasicLabel506, BasicLabel507, BasicLabel508, BasicLabel509, BasicLabel510, BasicLabel511, BasicLabel512, BasicLabel513, BasicLabel514, BasicLabel515, BasicLabel516, BasicLabel517, BasicLabel518, BasicLabel519, BasicLabel520, BasicLabel521, BasicLabel522, BasicLabel523, BasicLabel524, BasicLabel525, BasicLabel526, BasicLabel527, BasicLabel528, BasicLabel529, BasicLabel530, BasicLabel531, BasicLabel532, BasicLabel533, BasicLabel534, BasicLabel535, BasicLabel536, BasicLabel537, BasicLabel538, BasicLabel539, BasicLabel540, BasicLabel541, BasicLabel542, BasicLabel543, BasicLabel544, BasicLabel545, BasicLabel546, BasicLabel547, BasicLabel548, BasicLabel549, BasicLabel550, BasicLabel551, BasicLabel552, BasicLabel553, BasicLabel554, BasicLabel555, BasicLabel556, BasicLabel557, BasicLabel558, BasicLabel559, BasicLabel560, BasicLabel561, BasicLabel562, BasicLabel563, BasicLabel564, BasicLabel565}
        Dim address As Integer
        ' Blocks are 66 wide and follow each other with no gaps or overlap. Index 0 gives
        ' 40736..40801, and index 1 gives 40802..40867. Index 16 gives 40736 + 1056 = 41792, so
        ' its block runs to 41857.
        Dim startAddress As Integer = 40736 + 66 * index
        ' The loop length comes from keyboardInputs, so the labels array must be at least as long.
        ' Both hold 66 entries here, and adding a control to one list requires adding its partner
        ' at the same position in the other.
        For i As Integer = 0 To keyboardInputs.Length - 1
            address = startAddress + i
            ' The input and its label at position i receive the same address string, so what is
            ' typed is written to the register that the label reads back.
            keyboardInputs(i).PLCAddressWriteValue.PLCAddress = address.ToString()
            labels(i).PLCAddressValue = address.ToString()
        Next
    End Sub

#End Region

End Class
