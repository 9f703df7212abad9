' Handles the dead-band settings on the serial settings form for 27 channels, each made of a combo
' box, a write control (txtDeadBandN) and a read-back label (lblDeadBandN). Picking an item in a
' combo runs that channel's SelectionChanged handler. The handler clears the label's shown value
' and calls the matching SetDeadBandNAddress. That method adds the selected index to a fixed base
' and gives the resulting decimal address string to both the write control and the label. Bases
' rise by 25 from one channel to the next, so each channel has its own block of 25 consecutive
' addresses; InitializeDeadBandControls clears all 27 channels, and the reserved combo and the
' double-bit checkbox work through other paths.
Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every CheckedChanged, but acts only when the box becomes checked; unchecking it
    ''' writes nothing, so the two registers keep whatever value they last held.
    ''' </summary>
    Private Sub OnDoubleBitChecked(sender As Object, e As EventArgs) Handles chDoubleBit23.CheckedChanged
        If chDoubleBit23.Checked Then
            ' Writes the text "-1" to the address currently held by each label, so the write goes
            ' nowhere useful unless those labels already have a PLCAddressValue; the driver from
            ' GetModbusRtu is cast to ModbusBase to reach its string-based Write.
            CType(GetModbusRtu(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Write(BasicLabel646.PLCAddressValue, CStr(-1))
            CType(GetModbusRtu(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Write(BasicLabel647.PLCAddressValue, CStr(-1))
        End If
    End Sub

    ''' <summary>
    ''' Resets every channel to an unaddressed, blank state, leaving the write controls' addresses
    ''' as they were; a channel gets an address again only when its combo's SelectedIndexChanged
    ''' handler runs with an index of 0 or more.
    ''' </summary>
    Private Sub InitializeDeadBandControls()
        ' The two arrays are paired by position, so entry i of each must belong to the same
        ' channel; the loop bound comes from the combo array, so the label array must be at least
        ' as long.
        Dim combos As ComboBox() = {cmbDeadBand1, cmbDeadBand2, cmbDeadBand3, cmbDeadBand4, cmbDeadBand5, cmbDeadBand6, cmbDeadBand7, cmbDeadBand8, cmbDeadBand9, cmbDeadBand10, cmbDeadBand11, cmbDeadBand12, cmbDeadBand13, cmbDeadBand14, cmbDeadBand15, cmbDeadBand16, cmbDeadBand17, cmbDeadBand18, cmbDeadBand19, cmbDeadBand20, cmbDeadBand21, cmbDeadBand22, cmbDeadBand23, cmbDeadBand24, cmbDeadBand25, cmbDeadBand26, cmbDeadBand27}
        Dim labels As AdvancedHMIControls.BasicLabel() = {lblDeadBand1, lblDeadBand2, lblDeadBand3, lblDeadBand4, lblDeadBand5, lblDeadBand6, lblDeadBand7, lblDeadBand8, lblDeadBand9, lblDeadBand10, lblDeadBand11, lblDeadBand12, lblDeadBand13, lblDeadBand14, lblDeadBand15, lblDeadBand16, lblDeadBand17, lblDeadBand18, lblDeadBand19, lblDeadBand20, lblDeadBand21, lblDeadBand22, lblDeadBand23, lblDeadBand24, lblDeadBand25, lblDeadBand26, lblDeadBand27}
        For i As Integer = 0 To combos.Length - 1
            ' Clearing the address before the value means the label has no register to read, so
            ' the blank value set next is not overwritten by a read from the old address.
            labels(i).PLCAddressValue = ""
            labels(i).Value = ""
            ' If clearing the text makes SelectedIndexChanged fire with index -1, the channel
            ' handlers' guard skips it and no address is set.
            combos(i).Text = ""
        Next
    End Sub

    ''' <summary>
    ''' Each channel handler below follows this same pattern with its own combo, label and setter,
    ''' so a change to one usually has to be made to all 27.
    ''' </summary>
    Private Sub DeadBand1SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand1.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected; without this guard the setter would
        ' compute base - 1, which for channel 2 is 41950, the last address of channel 1's block
        ' (41926 + 24).
        If (cmbDeadBand1.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand1.SelectedIndex
            Dim _item As Object = cmbDeadBand1.SelectedItem
            ' Blanking the shown value first keeps a reading from the previous address from being
            ' displayed against the new one until the label reads again.
            lblDeadBand1.Value = ""
            SetDeadBand1Address(ind)


        End If
    End Sub
    ''' <summary>
    ''' Points the write control and the read-back label at the same register, so a value entered
    ''' for a channel is written to the same address its label shows.
    ''' </summary>
    Private Sub SetDeadBand1Address(ind As Integer)
        ' The hexadecimal base is turned into a plain decimal number before ToString, so channel
        ' 1's base &HA3C6 becomes "41926" and index 3 gives "41929".
        Dim dv As Integer = CInt(&HA3C6) + ind
        ' Both controls take the address as a decimal string; the same dv.ToString result goes to
        ' each so they never differ.
        txtDeadBand1.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand1.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand2SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand2.SelectedIndexChanged
        If (cmbDeadBand2.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand2.SelectedIndex
            Dim _item As Object = cmbDeadBand2.SelectedItem
            lblDeadBand2.Value = ""
            SetDeadBand2Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand2Address(ind As Integer)
        ' Channel 2's base is 25 above channel 1's (41951 against 41926), so index 0 to 24 stays
        ' inside channel 2's own block.
        Dim dv As Integer = CInt(&HA3DF) + ind
        txtDeadBand2.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand2.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand3SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand3.SelectedIndexChanged
        If (cmbDeadBand3.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand3.SelectedIndex
            Dim _item As Object = cmbDeadBand2.SelectedItem
            lblDeadBand3.Value = ""
            SetDeadBand3Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand3Address(ind As Integer)
        ' Channel 3 covers 41976 to 42000; index 24 gives 42000, one below channel 4's base of
        ' 42001.
        Dim dv As Integer = CInt(&HA3F8) + ind
        txtDeadBand3.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand3.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand4SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand4.SelectedIndexChanged
        If (cmbDeadBand4.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand4.SelectedIndex
            Dim _item As Object = cmbDeadBand2.SelectedItem
            lblDeadBand4.Value = ""
            SetDeadBand4Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand4Address(ind As Integer)
        Dim dv As Integer = CInt(&HA411) + ind
        txtDeadBand4.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand4.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand5SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand5.SelectedIndexChanged
        If (cmbDeadBand5.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand5.SelectedIndex
            Dim _item As Object = cmbDeadBand5.SelectedItem
            lblDeadBand5.Value = ""
            SetDeadBand5Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand5Address(ind As Integer)
        ' Channel 5 starts at 42026; picking the third item (index 2) sends both controls to
        ' "42028".
        Dim dv As Integer = CInt(&HA42A) + ind
        txtDeadBand5.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand5.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand6SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand6.SelectedIndexChanged
        If (cmbDeadBand6.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand6.SelectedIndex
            Dim _item As Object = cmbDeadBand6.SelectedItem
            lblDeadBand6.Value = ""
            SetDeadBand6Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand6Address(ind As Integer)
        Dim dv As Integer = CInt(&HA443) + ind
        txtDeadBand6.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand6.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand7SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand7.SelectedIndexChanged
        If (cmbDeadBand7.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand7.SelectedIndex
            Dim _item As Object = cmbDeadBand7.SelectedItem
            lblDeadBand7.Value = ""
            SetDeadBand7Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand7Address(ind As Integer)
        ' Channel 7 starts at 42076, which is channel 1's base plus 6 times 25.
        Dim dv As Integer = CInt(&HA45C) + ind
        txtDeadBand7.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand7.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand8SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand8.SelectedIndexChanged
        If (cmbDeadBand8.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand8.SelectedIndex
            Dim _item As Object = cmbDeadBand8.SelectedItem
            lblDeadBand8.Value = ""
            SetDeadBand8Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand8Address(ind As Integer)
        Dim dv As Integer = CInt(&HA475) + ind
        txtDeadBand8.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand8.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand9SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand9.SelectedIndexChanged
        If (cmbDeadBand9.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand9.SelectedIndex
            Dim _item As Object = cmbDeadBand9.SelectedItem
            lblDeadBand9.Value = ""
            SetDeadBand9Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand9Address(ind As Integer)
        ' Channel 9 starts at 42126; an index of 25 or more would reach 42151, the first address
        ' of channel 10.
        Dim dv As Integer = CInt(&HA48E) + ind
        txtDeadBand9.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand9.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand10SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand10.SelectedIndexChanged
        If (cmbDeadBand10.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand10.SelectedIndex
            Dim _item As Object = cmbDeadBand10.SelectedItem
            lblDeadBand10.Value = ""
            SetDeadBand10Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand10Address(ind As Integer)
        Dim dv As Integer = CInt(&HA4A7) + ind
        txtDeadBand10.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand10.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand11SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand11.SelectedIndexChanged
        If (cmbDeadBand11.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand11.SelectedIndex
            Dim _item As Object = cmbDeadBand11.SelectedItem
            lblDeadBand11.Value = ""
            SetDeadBand11Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand11Address(ind As Integer)
        ' Channel 11 starts at 42176, so index 10 gives 42186.
        Dim dv As Integer = CInt(&HA4C0) + ind
        txtDeadBand11.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand11.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand12SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand12.SelectedIndexChanged
        If (cmbDeadBand12.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand12.SelectedIndex
            Dim _item As Object = cmbDeadBand12.SelectedItem
            lblDeadBand12.Value = ""
            SetDeadBand12Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand12Address(ind As Integer)
        Dim dv As Integer = CInt(&HA4D9) + ind
        txtDeadBand12.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand12.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand13SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand13.SelectedIndexChanged
        If (cmbDeadBand13.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand13.SelectedIndex
            Dim _item As Object = cmbDeadBand13.SelectedItem
            lblDeadBand13.Value = ""
            SetDeadBand13Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand13Address(ind As Integer)
        ' Channel 13 starts at 42226, which is channel 1's base plus 12 times 25.
        Dim dv As Integer = CInt(&HA4F2) + ind
        txtDeadBand13.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand13.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand14SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand14.SelectedIndexChanged
        If (cmbDeadBand14.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand14.SelectedIndex
            Dim _item As Object = cmbDeadBand14.SelectedItem
            lblDeadBand14.Value = ""
            SetDeadBand14Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand14Address(ind As Integer)
        Dim dv As Integer = CInt(&HA50B) + ind
        txtDeadBand14.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand14.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand15SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand15.SelectedIndexChanged
        If (cmbDeadBand15.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand15.SelectedIndex
            Dim _item As Object = cmbDeadBand15.SelectedItem
            lblDeadBand15.Value = ""
            SetDeadBand15Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand15Address(ind As Integer)
        ' Channel 15 covers 42276 to 42300 for indices 0 to 24.
        Dim dv As Integer = CInt(&HA524) + ind
        txtDeadBand15.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand15.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand16SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand16.SelectedIndexChanged
        If (cmbDeadBand16.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand16.SelectedIndex
            Dim _item As Object = cmbDeadBand16.SelectedItem
            lblDeadBand16.Value = ""
            SetDeadBand16Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand16Address(ind As Integer)
        Dim dv As Integer = CInt(&HA53D) + ind
        txtDeadBand16.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand16.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand17SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand17.SelectedIndexChanged
        If (cmbDeadBand17.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand17.SelectedIndex
            Dim _item As Object = cmbDeadBand17.SelectedItem
            lblDeadBand17.Value = ""
            SetDeadBand17Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand17Address(ind As Integer)
        ' Channel 17 starts at 42326; index 5 gives 42331.
        Dim dv As Integer = CInt(&HA556) + ind
        txtDeadBand17.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand17.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand18SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand18.SelectedIndexChanged
        If (cmbDeadBand18.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand18.SelectedIndex
            Dim _item As Object = cmbDeadBand18.SelectedItem
            lblDeadBand18.Value = ""
            SetDeadBand18Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand18Address(ind As Integer)
        Dim dv As Integer = CInt(&HA56F) + ind
        txtDeadBand18.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand18.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand19SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand19.SelectedIndexChanged
        If (cmbDeadBand19.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand19.SelectedIndex
            Dim _item As Object = cmbDeadBand19.SelectedItem
            lblDeadBand19.Value = ""
            SetDeadBand19Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand19Address(ind As Integer)
        ' Channel 19 starts at 42376, which is channel 1's base plus 18 times 25.
        Dim dv As Integer = CInt(&HA588) + ind
        txtDeadBand19.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand19.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand20SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand20.SelectedIndexChanged
        If (cmbDeadBand20.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand20.SelectedIndex
            Dim _item As Object = cmbDeadBand20.SelectedItem
            lblDeadBand20.Value = ""
            SetDeadBand20Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand20Address(ind As Integer)
        Dim dv As Integer = CInt(&HA5A1) + ind
        txtDeadBand20.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand20.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand21SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand21.SelectedIndexChanged
        If (cmbDeadBand21.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand21.SelectedIndex
            Dim _item As Object = cmbDeadBand21.SelectedItem
            lblDeadBand21.Value = ""
            SetDeadBand21Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand21Address(ind As Integer)
        ' Channel 21 starts at 42426; index 24 gives 42450, one below channel 22's base.
        Dim dv As Integer = CInt(&HA5BA) + ind
        txtDeadBand21.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand21.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand22SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand22.SelectedIndexChanged
        If (cmbDeadBand22.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand22.SelectedIndex
            Dim _item As Object = cmbDeadBand22.SelectedItem
            lblDeadBand22.Value = ""
            SetDeadBand22Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand22Address(ind As Integer)
        Dim dv As Integer = CInt(&HA5D3) + ind
        txtDeadBand22.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand22.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand23SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand23.SelectedIndexChanged
        If (cmbDeadBand23.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand23.SelectedIndex
            Dim _item As Object = cmbDeadBand23.SelectedItem
            lblDeadBand23.Value = ""
            SetDeadBand23Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand23Address(ind As Integer)
        ' Channel 23 starts at 42476; index 1 gives 42477.
        Dim dv As Integer = CInt(&HA5EC) + ind
        txtDeadBand23.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand23.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand24SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand24.SelectedIndexChanged
        If (cmbDeadBand24.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand24.SelectedIndex
            Dim _item As Object = cmbDeadBand24.SelectedItem
            lblDeadBand24.Value = ""
            SetDeadBand24Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand24Address(ind As Integer)
        Dim dv As Integer = CInt(&HA605) + ind
        txtDeadBand24.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand24.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand25SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand25.SelectedIndexChanged
        If (cmbDeadBand25.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand25.SelectedIndex
            Dim _item As Object = cmbDeadBand25.SelectedItem
            lblDeadBand25.Value = ""
            SetDeadBand25Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand25Address(ind As Integer)
        ' Channel 25 starts at 42526, which is channel 1's base plus 24 times 25.
        Dim dv As Integer = CInt(&HA61E) + ind
        txtDeadBand25.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand25.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand26SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand26.SelectedIndexChanged
        If (cmbDeadBand26.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand26.SelectedIndex
            Dim _item As Object = cmbDeadBand26.SelectedItem
            lblDeadBand26.Value = ""
            SetDeadBand26Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand26Address(ind As Integer)
        Dim dv As Integer = CInt(&HA637) + ind
        txtDeadBand26.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand26.PLCAddressValue = dv.ToString
    End Sub

    Private Sub DeadBand27SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand27.SelectedIndexChanged
        If (cmbDeadBand27.SelectedIndex > -1) Then
            Dim ind As Integer = cmbDeadBand27.SelectedIndex
            Dim _item As Object = cmbDeadBand27.SelectedItem
            lblDeadBand27.Value = ""
            SetDeadBand27Address(ind)


        End If
    End Sub
    Private Sub SetDeadBand27Address(ind As Integer)
        ' Channel 27 has the highest base, 42576 (channel 1's base plus 26 times 25), so its block
        ' runs from 42576 to 42600 for indices 0 to 24.
        Dim dv As Integer = CInt(&HA650) + ind
        txtDeadBand27.PLCAddressWriteValue.PLCAddress = dv.ToString
        lblDeadBand27.PLCAddressValue = dv.ToString
    End Sub

    ''' <summary>
    ''' Uses the same guard and blanking as the dead-band channels, but passes the index to
    ''' setFaultDetectionConfigurationForReserved instead of adding it to a base here, so the
    ''' reserved row's addressing is decided by that method.
    ''' </summary>
    Private Sub ReservedSelectionChanged(sender As Object, e As EventArgs) Handles cmbReserved.SelectedIndexChanged
        If (cmbReserved.SelectedIndex > -1) Then
            Dim ind As Integer = cmbReserved.SelectedIndex
            Dim _item As Object = cmbReserved.SelectedItem
            lblReserved.Value = ""
            setFaultDetectionConfigurationForReserved(ind)


        End If
    End Sub
End Class
