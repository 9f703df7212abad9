' Binds the DI debounce-time and the DO pulse-duration, close-status and open-status controls to
' PLC addresses picked by a zero-based channel index. Each setter maps the index through a Select
' Case to one StringTable entry. It writes that one string both to the text box's write address
' and to the label's read address, so the value that is entered and the value that is shown refer
' to the same PLC location. The DO combo-box handlers first run the matching setter and then blank
' the paired label's Value. Only the close-status label has a ValueChanged handler, which rewrites
' negative readings as unsigned numbers.
Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public entry point that points the debounce-time pair at one of 48 channels, indices 0
    ''' through 47. Any other index matches no Case, because there is no Case Else, so both controls
    ''' keep their current addresses and nothing is raised.
    ''' </summary>
    Public Sub setDIPLCAddressDI_DebounceTime(ByRef index As Integer)
        ' Each Case resolves a single StringTable id and assigns it to both controls. For example,
        ' index 2 makes txtDI_DebounceTime write to the address from entry 173514 and makes
        ' lblDI_DebounceTime read from the same entry.
        Select Case index
            Case 0
                ' The text box's write target and the label's read target must receive the same
                ' string. If only one is changed, the form would write to one channel while it
                ' shows another.
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173486)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173486)
            Case 1
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173500)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173500)
            Case 2
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173514)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173514)
            Case 3
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173528)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173528)
            Case 4
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173542)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173542)
            Case 5
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173556)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173556)
            Case 6
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173570)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173570)
            Case 7
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173584)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173584)
            Case 8
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173598)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173598)
            Case 9
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173612)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173612)
            Case 10
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173626)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173626)
            Case 11
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173640)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173640)
            Case 12
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173654)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173654)
            Case 13
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173668)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173668)
            Case 14
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173682)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173682)
            Case 15
                ' Index 15 resolves entry 173696 for both controls, following the same pattern as
                ' every other Case in this block.
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173696)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173696)
            Case 16
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173710)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173710)
            Case 17
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173724)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173724)
            Case 18
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173738)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173738)
            Case 19
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173752)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173752)
            Case 20
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173766)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173766)
            Case 21
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173780)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173780)
            Case 22
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173794)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173794)
            Case 23
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173808)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173808)
            Case 24
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173822)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173822)
            Case 25
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173836)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173836)
            Case 26
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173850)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173850)
            Case 27
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173864)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173864)
            Case 28
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173878)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173878)
            Case 29
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173892)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173892)
            Case 30
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173906)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173906)
            Case 31
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173920)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173920)
            Case 32
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173934)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173934)
            Case 33
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173948)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173948)
            Case 34
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173962)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173962)
            Case 35
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173976)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173976)
            Case 36
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(173990)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(173990)
            Case 37
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174004)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(174004)
            Case 38
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174018)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(174018)
            Case 39
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174032)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(174032)
            Case 40
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174046)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(174046)
            Case 41
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174060)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(174060)
            Case 42
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174074)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(174074)
            Case 43
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174088)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(174088)
            Case 44
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174102)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(174102)
            Case 45
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174116)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(174116)
            Case 46
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174130)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(174130)
            Case 47
                ' Index 47 is the highest channel handled here. Extending the range means adding a
                ' Case, because values above 47 fall through silently.
                Me.txtDI_DebounceTime.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174144)
                Me.lblDI_DebounceTime.PLCAddressValue = StringTable.GetString(174144)
        End Select
    End Sub

    ''' <summary>
    ''' Runs whenever the pulse-duration combo box changes selection, and retargets the
    ''' pulse-duration pair to the chosen channel.
    ''' </summary>
    Private Sub PulseDurationChanged(e As Object, o As EventArgs) Handles cmbDO_PulseDuration.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, for example after the list is cleared. The
        ' guard keeps the setter from being called with an index that no Case handles.
        If (cmbDO_PulseDuration.SelectedIndex > -1) Then
            Dim index As Integer = cmbDO_PulseDuration.SelectedIndex
            ' The selected item is read into a local, but only the numeric index decides which
            ' address is used.
            Dim value As Object = cmbDO_PulseDuration.SelectedItem
            ' The index is passed ByRef, but the setter only reads it, so the combo box's
            ' selection is unaffected.
            Me.setDIPLCAddressDO_PulseDuration(index)
            ' Blanking the label after it is retargeted means it does not keep showing the reading
            ' of the previously selected channel until a new value arrives.
            lblDO_PulseDuration.Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Covers 12 channels, indices 0 through 11. Like the DI setter, any index outside that range
    ''' leaves both pulse-duration controls on their current addresses.
    ''' </summary>
    Public Sub setDIPLCAddressDO_PulseDuration(ByRef index As Integer)
        ' Index 0 resolves entry 174158 and index 11 resolves entry 174312. Each index feeds the
        ' same entry to the text box and the label.
        Select Case index
            Case 0
                ' The write address of txtDO_PulseDuration and the read address of
                ' lblDO_PulseDuration are kept identical on each Case.
                Me.txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174158)
                Me.lblDO_PulseDuration.PLCAddressValue = StringTable.GetString(174158)
            Case 1
                Me.txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174172)
                Me.lblDO_PulseDuration.PLCAddressValue = StringTable.GetString(174172)
            Case 2
                Me.txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174186)
                Me.lblDO_PulseDuration.PLCAddressValue = StringTable.GetString(174186)
            Case 3
                Me.txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174200)
                Me.lblDO_PulseDuration.PLCAddressValue = StringTable.GetString(174200)
            Case 4
                Me.txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174214)
                Me.lblDO_PulseDuration.PLCAddressValue = StringTable.GetString(174214)
            Case 5
                Me.txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174228)
                Me.lblDO_PulseDuration.PLCAddressValue = StringTable.GetString(174228)
            Case 6
                Me.txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174242)
                Me.lblDO_PulseDuration.PLCAddressValue = StringTable.GetString(174242)
            Case 7
                Me.txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174256)
                Me.lblDO_PulseDuration.PLCAddressValue = StringTable.GetString(174256)
            Case 8
                Me.txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174270)
                Me.lblDO_PulseDuration.PLCAddressValue = StringTable.GetString(174270)
            Case 9
                Me.txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174284)
                Me.lblDO_PulseDuration.PLCAddressValue = StringTable.GetString(174284)
            Case 10
                Me.txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174298)
                Me.lblDO_PulseDuration.PLCAddressValue = StringTable.GetString(174298)
            Case 11
                Me.txtDO_PulseDuration.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174312)
                Me.lblDO_PulseDuration.PLCAddressValue = StringTable.GetString(174312)
        End Select
    End Sub

    ''' <summary>
    ''' Same flow as the pulse-duration handler, applied to the close-status combo box and its text
    ''' box and label pair.
    ''' </summary>
    Private Sub CloseStatusChanged(e As Object, o As EventArgs) Handles cmbDO_CloseStatus.SelectedIndexChanged
        ' Skips the no-selection state, SelectedIndex of -1, so only a real channel choice changes
        ' the close-status addresses.
        If (cmbDO_CloseStatus.SelectedIndex > -1) Then
            Dim index As Integer = cmbDO_CloseStatus.SelectedIndex
            Dim value As Object = cmbDO_CloseStatus.SelectedItem
            ' The setter is called before the label is cleared, so the blanked label already
            ' belongs to the new channel.
            Me.setDIPLCAddressDO_CloseStatusn(index)
            ' Clearing Value here also raises lblDO_CloseStatus.ValueChanged. The handler below
            ' tolerates that because it ignores an empty Text.
            lblDO_CloseStatus.Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Maps close-status indices 0 through 11 to their addresses. There is no Case Else, so an
    ''' unhandled index changes nothing.
    ''' </summary>
    Public Sub setDIPLCAddressDO_CloseStatusn(ByRef index As Integer)
        ' For example, index 5 assigns entry 174396 to both txtDO_CloseStatus and
        ' lblDO_CloseStatus, and index 11 assigns entry 174480.
        Select Case index
            Case 0
                ' Both controls take the same resolved string so that writing and reading the
                ' close status target one PLC location.
                Me.txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174326)
                Me.lblDO_CloseStatus.PLCAddressValue = StringTable.GetString(174326)
            Case 1
                Me.txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174340)
                Me.lblDO_CloseStatus.PLCAddressValue = StringTable.GetString(174340)
            Case 2
                Me.txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174354)
                Me.lblDO_CloseStatus.PLCAddressValue = StringTable.GetString(174354)
            Case 3
                Me.txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174368)
                Me.lblDO_CloseStatus.PLCAddressValue = StringTable.GetString(174368)
            Case 4
                Me.txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174382)
                Me.lblDO_CloseStatus.PLCAddressValue = StringTable.GetString(174382)
            Case 5
                Me.txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174396)
                Me.lblDO_CloseStatus.PLCAddressValue = StringTable.GetString(174396)
            Case 6
                Me.txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174410)
                Me.lblDO_CloseStatus.PLCAddressValue = StringTable.GetString(174410)
            Case 7
                Me.txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174424)
                Me.lblDO_CloseStatus.PLCAddressValue = StringTable.GetString(174424)
            Case 8
                Me.txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174438)
                Me.lblDO_CloseStatus.PLCAddressValue = StringTable.GetString(174438)
            Case 9
                Me.txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174452)
                Me.lblDO_CloseStatus.PLCAddressValue = StringTable.GetString(174452)
            Case 10
                Me.txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174466)
                Me.lblDO_CloseStatus.PLCAddressValue = StringTable.GetString(174466)
            Case 11
                Me.txtDO_CloseStatus.PLCAddressWriteValue.PLCAddress = StringTable.GetString(174480)
                Me.lblDO_CloseStatus.PLCAddressValue = StringTable.GetString(174480)
        End Select
    End Sub

    ''' <summary>
    ''' Runs each time the close-status label's Value changes, and rewrites a negative reading as
    ''' its unsigned 16-bit form.
    ''' </summary>
    Private Sub NormalizeCloseStatusText(e As Object, o As EventArgs) Handles lblDO_CloseStatus.ValueChanged
        ' The empty check matters because Convert.ToInt32 throws FormatException on an empty
        ' string. Without it, the blanking done in CloseStatusChanged could raise that exception.
        If (lblDO_CloseStatus.Text <> "") Then
            ' Any non-empty text that is not an integer, or that lies outside the Int32 range,
            ' makes Convert.ToInt32 throw inside this event handler.
            Dim val As Int32 = Convert.ToInt32(lblDO_CloseStatus.Text)
            ' Zero and positive readings are left exactly as shown.
            If (val < 0) Then
                ' Adding 65536 turns a negative 16-bit reading into the unsigned value with the
                ' same bits. For example, -1 becomes 65535 and -32768 becomes 32768. A value below
                ' -65536 would still be negative after this step.
                lblDO_CloseStatus.Text = val + 65536
            End If
        End If
    End Sub

    ''' <summary>
    ''' Open-status counterpart of CloseStatusChanged. It retargets the open-status controls for the
    ''' chosen index and then blanks the label.
    ''' </summary>
    Private Sub OpenStatusChanged(e As Object, o As EventArgs) Handles cmbDO_OpenStatus.SelectedIndexChanged
        ' Guards against the -1 no-selection state, so the setter below is only called for a
        ' selected entry.
        If (cmbDO_OpenStatus.SelectedIndex > -1) Then
            Dim index As Integer = cmbDO_OpenStatus.SelectedIndex
            Dim value As Object = cmbDO_OpenStatus.SelectedItem
            ' The setter runs first, so the label is already bound to the newly selected channel
            ' when its Value is cleared on the next line.
            Me.setDIPLCAddressDO_OpenStatusn(index)
            ' Unlike the close-status label, lblDO_OpenStatus has no ValueChanged handler here, so
            ' its readings are shown without the negative-to-unsigned rewrite.
            lblDO_OpenStatus.Value = ""
        End If
    End Sub
End Class
