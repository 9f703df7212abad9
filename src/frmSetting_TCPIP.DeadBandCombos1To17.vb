' Handles operator input on a settings form that exchanges values with a PLC through a Modbus TCP
' driver. Picking a number in ComboBox22 or ComboBox23 fills a first keyboard input. Enter there
' fills the next input with the combo value plus one, and Enter on that second input turns its
' panel green; each Enter step logs the input's write address and text through LogModbusAddress.
' The fields _selectedValue, _bitStatus, _expectedText and _statusMessage are shared across these
' handlers, and CheckValue is consulted before a combo value is accepted. Checking a chDoubleBit
' box writes "-1" to two label addresses. Each cmbDeadBand selection turns its index into an
' address inside its own block of 25 and binds a text input and a label to it, while
' ResetDeadBandControls blanks the dead-band labels and combos.
Partial Public Class frmSetting_TCPIP
    Inherits Form

    ''' <summary>
    ''' When the typed text matches _expectedText, focus simply moves on; otherwise KeyboardInput143
    ''' is first filled from ComboBox21's selection. Both branches report a green OK, set
    ''' _statusMessage to "Yes" and log KeyboardInput142's own address and text, so a mismatch is
    ''' never rejected here.
    ''' </summary>
    Private Sub OnKeyboard142Entered(sender As Object, e As EventArgs) Handles KeyboardInput142.EnterKeyPressed
        If KeyboardInput142.Text = _expectedText Then
            KeyboardInput143.Select() : LblText.ForeColor = Color.Green : LblText.Text = "OK" : _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput142.PLCAddressWriteValue.PLCAddress, KeyboardInput142.Text)
            Exit Sub
        Else
            ' Relies on implicit Integer-to-String conversion. With ComboBox21 at 5,
            ' KeyboardInput143 shows "6".
            KeyboardInput143.Text = Convert.ToInt32(ComboBox21.SelectedItem) + 1 : KeyboardInput143.Select() : LblText.ForeColor = Color.Green : LblText.Text = "OK" : _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput142.PLCAddressWriteValue.PLCAddress, KeyboardInput142.Text)
        End If
    End Sub
    ''' <summary>
    ''' Last step of the ComboBox21 chain: it clears the status text instead of showing OK, turns
    ''' Panel621 green and logs KeyboardInput143's address and value. Nothing checks the value, so
    ''' whatever the operator left in the box is what gets logged.
    ''' </summary>
    Private Sub ApplyKeyboard143Address(sender As Object, e As EventArgs) Handles KeyboardInput143.EnterKeyPressed
        LblText.Text = "" : Panel621.BackColor = Color.Green : _statusMessage = "Yes"
        LogModbusAddress(KeyboardInput143.PLCAddressWriteValue.PLCAddress, KeyboardInput143.Text)
    End Sub
    ''' <summary>
    ''' Acts only when the box becomes checked; unchecking writes nothing. Each Write targets the
    ''' address held in the label's PLCAddressValue, and DirectCast throws InvalidCastException if
    ''' GetModbusTcp returns something that is not a ModbusBase.
    ''' </summary>
    Private Sub ClearDoubleBit21Registers(sender As Object, e As EventArgs) Handles chDoubleBit21.CheckedChanged
        If chDoubleBit21.Checked Then
            ' The two writes are separate calls, so if the second one throws, only BasicLabel642's
            ' address has received -1.
            DirectCast(GetModbusTcp(), Drivers.Modbus.ModbusBase).Write(BasicLabel642.PLCAddressValue, "-1")
            DirectCast(GetModbusTcp(), Drivers.Modbus.ModbusBase).Write(BasicLabel643.PLCAddressValue, "-1")
        End If
    End Sub
    Private Sub OnCombo22SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox22.SelectedIndexChanged
        ' SelectedIndex is -1 when the selection is cleared; the guard keeps Convert.ToInt32 from
        ' running with no item and leaves every other control as it was.
        If ComboBox22.SelectedIndex > -1 Then
            Select Case ComboBox22.SelectedIndex
            End Select
            Dim selectedItem = ComboBox22.SelectedItem
            ' A non-numeric item makes Convert.ToInt32 throw FormatException. The parsed number
            ' stays in the shared _selectedValue field after this handler returns.
            _selectedValue = Convert.ToInt32(selectedItem)
            CheckValue(_selectedValue)
            ' The outcome of CheckValue is read back from _bitStatus; on "Error" the message turns
            ' red and KeyboardInput144 keeps its previous text, so the chain toward
            ' KeyboardInput145 does not start.
            If _bitStatus = "Error" Then
                LblText.ForeColor = Color.Red : LblText.Text = "Same Parameters"
                Exit Sub
            Else
                ' For an item "12", KeyboardInput144 shows 12 and takes focus so the operator can
                ' confirm it with Enter.
                KeyboardInput144.Text = _selectedValue : KeyboardInput144.Select() : LblText.ForeColor = Color.Green : LblText.Text = "OK"
            End If

        Else
        End If
    End Sub
    ''' <summary>
    ''' Same shape as the KeyboardInput142 handler. The else branch reads ComboBox22.SelectedItem
    ''' again rather than KeyboardInput144.Text, so an edit made in KeyboardInput144 does not change
    ''' the value derived for KeyboardInput145.
    ''' </summary>
    Private Sub OnKeyboard144Entered(sender As Object, e As EventArgs) Handles KeyboardInput144.EnterKeyPressed
        If KeyboardInput144.Text = _expectedText Then
            KeyboardInput145.Select() : LblText.ForeColor = Color.Green : LblText.Text = "OK" : _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput144.PLCAddressWriteValue.PLCAddress, KeyboardInput144.Text)
            Exit Sub
        Else
            ' With ComboBox22 at 12, KeyboardInput145 becomes "13". With no selection,
            ' SelectedItem is Nothing, Convert.ToInt32 returns 0 and the box shows "1".
            KeyboardInput145.Text = Convert.ToInt32(ComboBox22.SelectedItem) + 1 : KeyboardInput145.Select() : LblText.ForeColor = Color.Green : LblText.Text = "OK" : _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput144.PLCAddressWriteValue.PLCAddress, KeyboardInput144.Text)
        End If
    End Sub
    ''' <summary>
    ''' Closes the ComboBox22 chain by turning Panel622 green; the address logged here is
    ''' KeyboardInput145's, not KeyboardInput144's.
    ''' </summary>
    Private Sub ApplyKeyboard145Address(sender As Object, e As EventArgs) Handles KeyboardInput145.EnterKeyPressed
        LblText.Text = "" : Panel622.BackColor = Color.Green : _statusMessage = "Yes"
        LogModbusAddress(KeyboardInput145.PLCAddressWriteValue.PLCAddress, KeyboardInput145.Text)
    End Sub
    ''' <summary>
    ''' Mirrors the chDoubleBit21 handler for the addresses bound to BasicLabel644 and
    ''' BasicLabel645.
    ''' </summary>
    Private Sub ClearDoubleBit22Registers(sender As Object, e As EventArgs) Handles chDoubleBit22.CheckedChanged
        If chDoubleBit22.Checked Then
            DirectCast(GetModbusTcp(), Drivers.Modbus.ModbusBase).Write(BasicLabel644.PLCAddressValue, "-1")
            DirectCast(GetModbusTcp(), Drivers.Modbus.ModbusBase).Write(BasicLabel645.PLCAddressValue, "-1")
        End If
    End Sub
    ''' <summary>
    ''' Same flow as ComboBox22, but fills KeyboardInput146.
    ''' </summary>
    Private Sub OnCombo23SelectionChanged(sender As Object, e As EventArgs) Handles ComboBox23.SelectedIndexChanged
        If ComboBox23.SelectedIndex > -1 Then
            Select Case ComboBox23.SelectedIndex
            End Select
            Dim selectedItem = ComboBox23.SelectedItem
            _selectedValue = Convert.ToInt32(selectedItem)
            CheckValue(_selectedValue)
            ' An "Error" left in _bitStatus after CheckValue stops KeyboardInput146 from being
            ' filled and keeps focus where it was.
            If _bitStatus = "Error" Then
                LblText.ForeColor = Color.Red : LblText.Text = "Same Parameters"
                Exit Sub
            Else
                KeyboardInput146.Text = _selectedValue : KeyboardInput146.Select() : LblText.ForeColor = Color.Green : LblText.Text = "OK"
            End If

        Else
        End If
    End Sub
    ''' <summary>
    ''' Derives KeyboardInput147 from ComboBox23 the same way; a selection of 20 gives "21".
    ''' </summary>
    Private Sub OnKeyboard146Entered(sender As Object, e As EventArgs) Handles KeyboardInput146.EnterKeyPressed
        If KeyboardInput146.Text = _expectedText Then
            KeyboardInput147.Select() : LblText.ForeColor = Color.Green : LblText.Text = "OK" : _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput146.PLCAddressWriteValue.PLCAddress, KeyboardInput146.Text)
            Exit Sub
        Else
            KeyboardInput147.Text = Convert.ToInt32(ComboBox23.SelectedItem) + 1 : KeyboardInput147.Select() : LblText.ForeColor = Color.Green : LblText.Text = "OK" : _statusMessage = "Yes"
            LogModbusAddress(KeyboardInput146.PLCAddressWriteValue.PLCAddress, KeyboardInput146.Text)

        End If
    End Sub
    ''' <summary>
    ''' Turns Panel623 green and logs KeyboardInput147's address and text without checking the
    ''' value.
    ''' </summary>
    Private Sub ApplyKeyboard147Address(sender As Object, e As EventArgs) Handles KeyboardInput147.EnterKeyPressed
        LblText.Text = "" : Panel623.BackColor = Color.Green : _statusMessage = "Yes"
        LogModbusAddress(KeyboardInput147.PLCAddressWriteValue.PLCAddress, KeyboardInput147.Text)
    End Sub
    ''' <summary>
    ''' When checked, writes -1 to the addresses bound to BasicLabel646 and BasicLabel647.
    ''' </summary>
    Private Sub ClearDoubleBit23Registers(sender As Object, e As EventArgs) Handles chDoubleBit23.CheckedChanged
        If chDoubleBit23.Checked Then
            DirectCast(GetModbusTcp(), Drivers.Modbus.ModbusBase).Write(BasicLabel646.PLCAddressValue, "-1")
            DirectCast(GetModbusTcp(), Drivers.Modbus.ModbusBase).Write(BasicLabel647.PLCAddressValue, "-1")
        End If
    End Sub
    ''' <summary>
    ''' Builds two parallel arrays so that position i pairs each combo with the label of the same
    ''' number. The loop bound comes from the combo array, so both lists must keep the same length
    ''' and order; otherwise the wrong label is cleared or descLabels(i) throws
    ''' IndexOutOfRangeException. Only the labels and the combo text change; the txtDeadBand inputs
    ''' keep the write address from their last selection.
    ''' </summary>
    Private Sub ResetDeadBandControls()

        ' create array containing references to the combo boxes
        Dim deadBandComboBoxes() As ComboBox = New ComboBox() {
            Me.cmbDeadBand1,
            Me.cmbDeadBand2,
            Me.cmbDeadBand3,
            Me.cmbDeadBand4,
            Me.cmbDeadBand5,
            Me.cmbDeadBand6,
            Me.cmbDeadBand7,
            Me.cmbDeadBand8,
            Me.cmbDeadBand9,
            Me.cmbDeadBand10,
            Me.cmbDeadBand11,
            Me.cmbDeadBand12,
            Me.cmbDeadBand13,
            Me.cmbDeadBand14,
            Me.cmbDeadBand15,
            Me.cmbDeadBand16,
            Me.cmbDeadBand17,
            Me.cmbDeadBand18,
            Me.cmbDeadBand19,
            Me.cmbDeadBand20,
            Me.cmbDeadBand21,
            Me.cmbDeadBand22,
            Me.cmbDeadBand23,
            Me.cmbDeadBand24,
            Me.cmbDeadBand25,
            Me.cmbDeadBand26,
            Me.cmbDeadBand27
        }

        ' create array containing references to the description labels
        Dim descLabels() As AdvancedHMIControls.BasicLabel = New AdvancedHMIControls.BasicLabel() {
            Me.lblDeadBand1,
            Me.lblDeadBand2,
            Me.lblDeadBand3,
            Me.lblDeadBand4,
            Me.lblDeadBand5,
            Me.lblDeadBand6,
            Me.lblDeadBand7,
            Me.lblDeadBand8,
            Me.lblDeadBand9,
            Me.lblDeadBand10,
            Me.lblDeadBand11,
            Me.lblDeadBand12,
            Me.lblDeadBand13,
            Me.lblDeadBand14,
            Me.lblDeadBand15,
            Me.lblDeadBand16,
            Me.lblDeadBand17,
            Me.lblDeadBand18,
            Me.lblDeadBand19,
            Me.lblDeadBand20,
            Me.lblDeadBand21,
            Me.lblDeadBand22,
            Me.lblDeadBand23,
            Me.lblDeadBand24,
            Me.lblDeadBand25,
            Me.lblDeadBand26,
            Me.lblDeadBand27
        }

        ' loop through all array elements
        For i As Integer = 0 To deadBandComboBoxes.Length - 1

            ' set description labels to empty string
            descLabels(i).PLCAddressValue = "DB4.DBX2.0:BOOL"
            ' Each label is moved to one fixed address string before its Value is blanked, so it
            ' no longer reads from the per-item address it had.
            descLabels(i).Value = ""

            ' select empty line in the combo box (yes, "" needs to be used for an empty line)
            deadBandComboBoxes(i).Text = ""

        Next

    End Sub
    ''' <summary>
    ''' Rebinds the first dead-band pair whenever the selection changes. A cleared selection (-1)
    ''' changes nothing and keeps the last binding.
    ''' </summary>
    Private Sub OnDeadBand1SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand1.SelectedIndexChanged

        If cmbDeadBand1.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand1.SelectedIndex
            Dim selectedItem = cmbDeadBand1.SelectedItem
            ' Blanking the label first keeps the reading from the previous address from being
            ' shown against the new binding.
            lblDeadBand1.Value = ""

            UpdateDeadBand1Address(index)

        End If

    End Sub
    ''' <summary>
    ''' Every dead-band pair has a base 25 above the previous one (41926, 41951, … up to 42326 for
    ''' pair 17), and the combo index is added to it, so index 3 on cmbDeadBand1 gives 41929. The
    ''' blocks stay apart only while an index is below 25.
    ''' </summary>
    Private Sub UpdateDeadBand1Address(index As Integer)

        Dim addr As Integer = 41926 + index

        ' The text input writes to, and the label reads from, the same address string, so the
        ' label follows what the input sends.
        txtDeadBand1.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand1.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand2SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand2.SelectedIndexChanged

        If cmbDeadBand2.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand2.SelectedIndex
            Dim selectedItem = cmbDeadBand2.SelectedItem
            lblDeadBand2.Value = ""

            UpdateDeadBand2Address(index)

        End If

    End Sub
    ''' <summary>
    ''' Base 41951; index 24 on cmbDeadBand1 would give 41950, one below this block.
    ''' </summary>
    Private Sub UpdateDeadBand2Address(index As Integer)

        Dim addr As Integer = 41951 + index
        txtDeadBand2.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand2.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand3SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand3.SelectedIndexChanged

        If cmbDeadBand3.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand3.SelectedIndex
            Dim selectedItem = cmbDeadBand2.SelectedItem
            lblDeadBand3.Value = ""

            UpdateDeadBand3Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand3Address(index As Integer)

        ' Base 41976; index 10 gives 41986.
        Dim addr As Integer = 41976 + index

        txtDeadBand3.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand3.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand4SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand4.SelectedIndexChanged

        If cmbDeadBand4.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand4.SelectedIndex
            Dim selectedItem = cmbDeadBand2.SelectedItem
            lblDeadBand4.Value = ""

            UpdateDeadBand4Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand4Address(index As Integer)

        ' Base 42001; index 0 maps to the base itself.
        Dim addr As Integer = 42001 + index

        txtDeadBand4.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand4.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand5SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand5.SelectedIndexChanged

        If cmbDeadBand5.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand5.SelectedIndex
            Dim selectedItem = cmbDeadBand5.SelectedItem
            lblDeadBand5.Value = ""

            UpdateDeadBand5Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand5Address(index As Integer)

        ' Base 42026; index 7 gives 42033.
        Dim addr As Integer = 42026 + index

        txtDeadBand5.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand5.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand6SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand6.SelectedIndexChanged

        If cmbDeadBand6.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand6.SelectedIndex
            Dim selectedItem = cmbDeadBand6.SelectedItem
            lblDeadBand6.Value = ""

            UpdateDeadBand6Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand6Address(index As Integer)

        ' Base 42051; index 24, the last in the block, gives 42075.
        Dim addr As Integer = 42051 + index

        txtDeadBand6.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand6.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand7SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand7.SelectedIndexChanged

        If cmbDeadBand7.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand7.SelectedIndex
            Dim selectedItem = cmbDeadBand7.SelectedItem
            lblDeadBand7.Value = ""

            UpdateDeadBand7Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand7Address(index As Integer)

        ' Base 42076; index 2 gives 42078.
        Dim addr As Integer = 42076 + index

        txtDeadBand7.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand7.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand8SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand8.SelectedIndexChanged

        If cmbDeadBand8.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand8.SelectedIndex
            Dim selectedItem = cmbDeadBand7.SelectedItem
            lblDeadBand8.Value = ""

            UpdateDeadBand8Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand8Address(index As Integer)

        ' Base 42101; index 5 gives 42106.
        Dim addr As Integer = 42101 + index

        txtDeadBand8.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand8.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand9SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand9.SelectedIndexChanged

        If cmbDeadBand9.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand9.SelectedIndex
            Dim selectedItem = cmbDeadBand9.SelectedItem
            lblDeadBand9.Value = ""

            UpdateDeadBand9Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand9Address(index As Integer)

        ' Base 42126; index 1 gives 42127.
        Dim addr As Integer = 42126 + index

        txtDeadBand9.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand9.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand10SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand10.SelectedIndexChanged

        If cmbDeadBand10.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand10.SelectedIndex
            Dim selectedItem = cmbDeadBand10.SelectedItem
            lblDeadBand10.Value = ""

            UpdateDeadBand10Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand10Address(index As Integer)

        ' Base 42151; index 12 gives 42163.
        Dim addr As Integer = 42151 + index

        txtDeadBand10.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand10.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand11SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand11.SelectedIndexChanged

        If cmbDeadBand11.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand11.SelectedIndex
            Dim selectedItem = cmbDeadBand11.SelectedItem
            lblDeadBand11.Value = ""

            UpdateDeadBand11Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand11Address(index As Integer)

        ' Base 42176; index 4 gives 42180.
        Dim addr As Integer = 42176 + index

        txtDeadBand11.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand11.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand12SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand12.SelectedIndexChanged

        If cmbDeadBand12.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand12.SelectedIndex
            Dim selectedItem = cmbDeadBand12.SelectedItem
            lblDeadBand12.Value = ""

            UpdateDeadBand12Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand12Address(index As Integer)

        ' Base 42201; index 9 gives 42210.
        Dim addr As Integer = 42201 + index

        txtDeadBand12.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand12.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand13SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand13.SelectedIndexChanged

        If cmbDeadBand13.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand13.SelectedIndex
            Dim selectedItem = cmbDeadBand13.SelectedItem
            lblDeadBand13.Value = ""

            UpdateDeadBand13Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand13Address(index As Integer)

        ' Base 42226; index 0 gives 42226.
        Dim addr As Integer = 42226 + index

        txtDeadBand13.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand13.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand14SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand14.SelectedIndexChanged

        If cmbDeadBand14.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand14.SelectedIndex
            Dim selectedItem = cmbDeadBand14.SelectedItem
            lblDeadBand14.Value = ""

            UpdateDeadBand14Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand14Address(index As Integer)

        ' Base 42251; index 6 gives 42257.
        Dim addr As Integer = 42251 + index

        txtDeadBand14.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand14.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand15SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand15.SelectedIndexChanged

        If cmbDeadBand15.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand15.SelectedIndex
            Dim selectedItem = cmbDeadBand15.SelectedItem
            lblDeadBand15.Value = ""

            UpdateDeadBand15Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand15Address(index As Integer)

        ' Base 42276; index 3 gives 42279.
        Dim addr As Integer = 42276 + index

        txtDeadBand15.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand15.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand16SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand16.SelectedIndexChanged

        If cmbDeadBand16.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand16.SelectedIndex
            Dim selectedItem = cmbDeadBand16.SelectedItem
            lblDeadBand16.Value = ""

            UpdateDeadBand16Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand16Address(index As Integer)

        ' Base 42301; index 15 gives 42316.
        Dim addr As Integer = 42301 + index

        txtDeadBand16.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand16.PLCAddressValue = addr.ToString

    End Sub
    Private Sub OnDeadBand17SelectionChanged(sender As Object, e As EventArgs) Handles cmbDeadBand17.SelectedIndexChanged

        If cmbDeadBand17.SelectedIndex > -1 Then

            Dim index As Integer = cmbDeadBand17.SelectedIndex
            Dim selectedItem = cmbDeadBand17.SelectedItem
            lblDeadBand17.Value = ""

            UpdateDeadBand17Address(index)

        End If

    End Sub
    Private Sub UpdateDeadBand17Address(index As Integer)

        ' Last base in the series at 42326; index 24 gives 42350, the top of the seventeenth
        ' block.
        Dim addr As Integer = 42326 + index

        txtDeadBand17.PLCAddressWriteValue.PLCAddress = addr.ToString
        lblDeadBand17.PLCAddressValue = addr.ToString

    End Sub
End Class
