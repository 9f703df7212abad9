' Binds the scaling combo boxes 11 to 15 to PLC register addresses, resets all fifteen scaling
' rows, fills a sixty-row mapping grid for the selected mapping button, and opens one of three
' light forms. Each scaling handler turns the combo index into an address and gives that address
' to both the row's write box and its display label. A mapping button click stores its name in
' HelpTopic, clears the grid, and then calls ShowMappingForSelection with that name. A Panel2
' button click reads Modbus registers 40006 to 40008 into the cached fields the first time, then
' hands the button name to SelectForm. MouseEnter and MouseLeave on the configuration text boxes
' swap the help text.
Partial Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the Name of the last mapping button clicked. ShowMappingForSelection compares this
    ''' name against string-table entries to pick which mapping to show.
    ''' </summary>
    Private HelpTopic As String
    ''' <summary>
    ''' Caches the text of Modbus register 40006, read once by OnPanel2ButtonClick. It starts as
    ''' Nothing, which VB's string "=" treats as equal to "", so the first click does the read.
    ''' </summary>
    Private _register40006Value As String
    ''' <summary>
    ''' Caches the text of register 40007. It is filled in the same read pass as the other two
    ''' register fields.
    ''' </summary>
    Private _register40007Value As String
    ''' <summary>
    ''' Caches the text of register 40008. It is filled in the same read pass as the other two
    ''' register fields.
    ''' </summary>
    Private _register40008Value As String

    Private Sub OnCmbAiScaling11SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAIScaling11.SelectedIndexChanged
        ' A SelectedIndex of -1 means nothing is selected, so no address is built and the row
        ' keeps its previous binding.
        If cmbAIScaling11.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling11.SelectedIndex
            ' The shown value is blanked before the new address is bound, so the old register's
            ' reading is not shown under the new selection.
            lblAIScaling11.Value = ""
            UpdateAiScaling11Address(index)
        End If
    End Sub

    ''' <summary>
    ''' Each scaling row owns a block of twenty addresses, and the combo index selects one address
    ''' in it. Here index 0 gives 42783 and index 19 gives 42802, which is the address just before
    ''' row 12's base of 42803.
    ''' </summary>
    Private Sub UpdateAiScaling11Address(index As Integer)
        Dim address As Integer = 42783 + index
        ' The write box and the label get the same address, so what the user writes lands in the
        ' register the label reads back.
        txtAIScaling11.PLCAddressWriteValue.PLCAddress = address.ToString()
        lblAIScaling11.PLCAddressValue = address.ToString()
    End Sub

    Private Sub OnCmbAiScaling12SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAIScaling12.SelectedIndexChanged
        If cmbAIScaling12.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling12.SelectedIndex
            lblAIScaling12.Value = ""
            UpdateAiScaling12Address(index)
        End If
    End Sub

    ''' <summary>
    ''' Row 12 starts at base 42803, twenty above row 11. For example, index 5 maps to 42808.
    ''' </summary>
    Private Sub UpdateAiScaling12Address(index As Integer)
        Dim address As Integer = 42803 + index
        txtAIScaling12.PLCAddressWriteValue.PLCAddress = address.ToString()
        lblAIScaling12.PLCAddressValue = address.ToString()
    End Sub

    Private Sub OnCmbAiScaling13SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAIScaling13.SelectedIndexChanged
        If cmbAIScaling13.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling13.SelectedIndex
            lblAIScaling13.Value = ""
            UpdateAiScaling13Address(index)
        End If
    End Sub

    ''' <summary>
    ''' Row 13 starts at base 42823, keeping the twenty-address spacing between rows.
    ''' </summary>
    Private Sub UpdateAiScaling13Address(index As Integer)
        Dim address As Integer = 42823 + index
        txtAIScaling13.PLCAddressWriteValue.PLCAddress = address.ToString()
        lblAIScaling13.PLCAddressValue = address.ToString()
    End Sub

    Private Sub OnCmbAiScaling14SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAIScaling14.SelectedIndexChanged
        If cmbAIScaling14.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling14.SelectedIndex
            lblAIScaling14.Value = ""
            UpdateAiScaling14Address(index)
        End If
    End Sub

    ''' <summary>
    ''' Row 14 starts at base 42843. For example, index 2 maps to 42845.
    ''' </summary>
    Private Sub UpdateAiScaling14Address(index As Integer)
        Dim address As Integer = 42843 + index
        txtAIScaling14.PLCAddressWriteValue.PLCAddress = address.ToString()
        lblAIScaling14.PLCAddressValue = address.ToString()
    End Sub

    Private Sub OnCmbAiScaling15SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAIScaling15.SelectedIndexChanged
        If cmbAIScaling15.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling15.SelectedIndex
            lblAIScaling15.Value = ""
            UpdateAiScaling15Address(index)
        End If
    End Sub

    ''' <summary>
    ''' Row 15 starts at base 42863. With twenty addresses per row, its block ends at 42882, just
    ''' before the first mapping address of 42884 used in ShowMappingForSelection.
    ''' </summary>
    Private Sub UpdateAiScaling15Address(index As Integer)
        Dim address As Integer = 42863 + index
        txtAIScaling15.PLCAddressWriteValue.PLCAddress = address.ToString()
        lblAIScaling15.PLCAddressValue = address.ToString()
    End Sub

    ''' <summary>
    ''' Returns all fifteen scaling rows to a neutral state. Each label's address is set to "0", its
    ''' value is blanked, and its combo shows a fixed text.
    ''' </summary>
    Private Sub ResetAiScalingControls()
        ' VB array bounds are upper indices, so (14) gives fifteen slots. The label array and the
        ' combo array must stay the same length and order, because the loop indexes both with the
        ' same i.
        Dim PLCAddress() As AdvancedHMIControls.BasicLabel = New AdvancedHMIControls.BasicLabel(14) {lblAIScaling1, lblAIScaling2, lblAIScaling3, lblAIScaling4, lblAIScaling5, lblAIScaling6, lblAIScaling7, lblAIScaling8, lblAIScaling9, lblAIScaling10, lblAIScaling11, lblAIScaling12, lblAIScaling13, lblAIScaling14, lblAIScaling15}
        Dim ComboBox() As ComboBox = New ComboBox(14) {cmbAIScaling1, cmbAIScaling2, cmbAIScaling3, cmbAIScaling4, cmbAIScaling5, cmbAIScaling6, cmbAIScaling7, cmbAIScaling8, cmbAIScaling9, cmbAIScaling10, cmbAIScaling11, cmbAIScaling12, cmbAIScaling13, cmbAIScaling14, cmbAIScaling15}
        Dim i As Integer

        ' The loop runs over the label array's length, so the combo array must have at least that
        ' many entries.
        For i = 0 To PLCAddress.Length - 1
            PLCAddress(i).PLCAddressValue = "0"
            PLCAddress(i).Value = ""
            ComboBox(i).Text = "-3 Hundred Thousands"

        Next
    End Sub

    ''' <summary>
    ''' Only one mapping button is highlighted at a time. Every control in panlMappingButton is
    ''' first painted silver, then the clicked one is painted green.
    ''' </summary>
    Private Sub OnMappingButtonClick(sender As Object, e As EventArgs) Handles btnDOMapping.Click, btnDIMapping.Click, btnAIMapping.Click
        Dim btn As Button
        For Each ctrl As Control In panlMappingButton.Controls
            ctrl.BackColor = Color.Silver
        Next
        CType(sender, Control).BackColor = Color.Green
        ' The cast requires the sender to be a Button. Each of the three handled events comes from
        ' a Button.
        btn = CType(sender, Button)
        panlHelp.Visible = True
        ' The button's Name becomes the selection key, so renaming a button changes which Select
        ' Case branch matches.
        HelpTopic = btn.Name
        ' The grid is cleared before it is filled, so nothing from the previous selection is left
        ' in rows the new selection does not fill.
        ClearMappingLabels()
        ShowMappingForSelection(HelpTopic)
    End Sub

    ''' <summary>
    ''' Blanks the text and shown value of all sixty mapping rows. It does not change addresses or
    ''' visibility; ShowMappingForSelection handles those.
    ''' </summary>
    Private Sub ClearMappingLabels()
        ' Both arrays have sixty entries in matching order, and index i refers to the same grid
        ' row in each.
        Dim PLCAddress() As AdvancedHMIControls.BasicLabel = New AdvancedHMIControls.BasicLabel(59) {BasicLabel2000, BasicLabel2001, BasicLabel2002, BasicLabel2003, BasicLabel2004, BasicLabel2005, BasicLabel2006, BasicLabel2007, BasicLabel2008, BasicLabel2009, BasicLabel2010, BasicLabel2011, BasicLabel2012, BasicLabel2013, BasicLabel2014, BasicLabel2015, BasicLabel2016, BasicLabel2017, BasicLabel2018, BasicLabel2019, BasicLabel2020, BasicLabel2021, BasicLabel2022, BasicLabel2023, BasicLabel2024, BasicLabel2025, BasicLabel2026, BasicLabel2027, BasicLabel2028, BasicLabel2029, BasicLabel2030, BasicLabel2031, BasicLabel2032, BasicLabel2033, BasicLabel2034, BasicLabel2035, BasicLabel2036, BasicLabel2037, BasicLabel2038, BasicLabel2039, BasicLabel2040, BasicLabel2041, BasicLabel2042, BasicLabel2043, BasicLabel2044, BasicLabel2045, BasicLabel2046, BasicLabel2047, BasicLabel2048, BasicLabel2049, BasicLabel2050, BasicLabel2051, BasicLabel2052, BasicLabel2053, BasicLabel2054, BasicLabel2055, BasicLabel2056, BasicLabel2057, BasicLabel2058, BasicLabel2059}
        Dim Label() As Label = New Label(59) {Label2000, Label2001, Label2002, Label2003, Label2004, Label2005, Label2006, Label2007, Label2008, Label2009, Label2010, Label2011, Label2012, Label2013, Label2014, Label2015, Label2016, Label2017, Label2018, Label2019, Label2020, Label2021, Label2022, Label2023, Label2024, Label2025, Label2026, Label2027, Label2028, Label2029, Label2030, Label2031, Label2032, Label2033, Label2034, Label2035, Label2036, Label2037, Label2038, Label2039, Label2040, Label2041, Label2042, Label2043, Label2044, Label2045, Label2046, Label2047, Label2048, Label2049, Label2050, Label2051, Label2052, Label2053, Label2054, Label2055, Label2056, Label2057, Label2058, Label2059}
        Dim i As Integer

        For i = 0 To Label.Length - 1
            Label(i).Text = ""
            PLCAddress(i).Value = ""
            Label(i).Text = ""

        Next
    End Sub

    ''' <summary>
    ''' Fills the sixty-row mapping grid for one of three selections. Each selection uses a
    ''' contiguous address range, and each row's display label and keyboard input share one address.
    ''' If the selection matches no case, only panlMapping is made visible.
    ''' </summary>
    Private Sub ShowMappingForSelection(selection As String)
        panlMapping.Visible = True
        Dim address As Integer
        ' These four arrays are parallel: index i of each refers to the same grid row. A control
        ' added to one array must be added at the same position in all the others.
        Dim basicLabels() As AdvancedHMIControls.BasicLabel = New AdvancedHMIControls.BasicLabel(59) {BasicLabel2000, BasicLabel2001, BasicLabel2002, BasicLabel2003, BasicLabel2004, BasicLabel2005, BasicLabel2006, BasicLabel2007, BasicLabel2008, BasicLabel2009, BasicLabel2010, BasicLabel2011, BasicLabel2012, BasicLabel2013, BasicLabel2014, BasicLabel2015, BasicLabel2016, BasicLabel2017, BasicLabel2018, BasicLabel2019, BasicLabel2020, BasicLabel2021, BasicLabel2022, BasicLabel2023, BasicLabel2024, BasicLabel2025, BasicLabel2026, BasicLabel2027, BasicLabel2028, BasicLabel2029, BasicLabel2030, BasicLabel2031, BasicLabel2032, BasicLabel2033, BasicLabel2034, BasicLabel2035, BasicLabel2036, BasicLabel2037, BasicLabel2038, BasicLabel2039, BasicLabel2040, BasicLabel2041, BasicLabel2042, BasicLabel2043, BasicLabel2044, BasicLabel2045, BasicLabel2046, BasicLabel2047, BasicLabel2048, BasicLabel2049, BasicLabel2050, BasicLabel2051, BasicLabel2052, BasicLabel2053, BasicLabel2054, BasicLabel2055, BasicLabel2056, BasicLabel2057, BasicLabel2058, BasicLabel2059}
        Dim keyboardInputs() As AdvancedHMIControls.KeyboardInput = New AdvancedHMIControls.KeyboardInput(59) {KeyboardInput2000, KeyboardInput2001, KeyboardInput2002, KeyboardInput2003, KeyboardInput2004, KeyboardInput2005, KeyboardInput2006, KeyboardInput2007, KeyboardInput2008, KeyboardInput2009, KeyboardInput2010, KeyboardInput2011, KeyboardInput2012, KeyboardInput2013, KeyboardInput2014, KeyboardInput2015, KeyboardInput2016, KeyboardInput2017, KeyboardInput2018, KeyboardInput2019, KeyboardInput2020, KeyboardInput2021, KeyboardInput2022, KeyboardInput2023, KeyboardInput2024, KeyboardInput2025, KeyboardInput2026, KeyboardInput2027, KeyboardInput2028, KeyboardInput2029, KeyboardInput2030, KeyboardInput2031, KeyboardInput2032, KeyboardInput2033, KeyboardInput2034, KeyboardInput2035, KeyboardInput2036, KeyboardInput2037, KeyboardInput2038, KeyboardInput2039, KeyboardInput2040, KeyboardInput2041, KeyboardInput2042, KeyboardInput2043, KeyboardInput2044, KeyboardInput2045, KeyboardInput2046, KeyboardInput2047, KeyboardInput2048, KeyboardInput2049, KeyboardInput2050, KeyboardInput2051, KeyboardInput2052, KeyboardInput2053, KeyboardInput2054, KeyboardInput2055, KeyboardInput2056, KeyboardInput2057, KeyboardInput2058, KeyboardInput2059}
        Dim labels() As Label = New Label(59) {Label2000, Label2001, Label2002, Label2003, Label2004, Label2005, Label2006, Label2007, Label2008, Label2009, Label2010, Label2011, Label2012, Label2013, Label2014, Label2015, Label2016, Label2017, Label2018, Label2019, Label2020, Label2021, Label2022, Label2023, Label2024, Label2025, Label2026, Label2027, Label2028, Label2029, Label2030, Label2031, Label2032, Label2033, Label2034, Label2035, Label2036, Label2037, Label2038, Label2039, Label2040, Label2041, Label2042, Label2043, Label2044, Label2045, Label2046, Label2047, Label2048, Label2049, Label2050, Label2051, Label2052, Label2053, Label2054, Label2055, Label2056, Label2057, Label2058, Label2059}
        Dim panels() As Panel = New Panel(59) {Panel2000, Panel2001, Panel2002, Panel2003, Panel2004, Panel2005, Panel2006, Panel2007, Panel2008, Panel2009, Panel2010, Panel2011, Panel2012, Panel2013, Panel2014, Panel2015, Panel2016, Panel2017, Panel2018, Panel2019, Panel2020, Panel2021, Panel2022, Panel2023, Panel2024, Panel2025, Panel2026, Panel2027, Panel2028, Panel2029, Panel2030, Panel2031, Panel2032, Panel2033, Panel2034, Panel2035, Panel2036, Panel2037, Panel2038, Panel2039, Panel2040, Panel2041, Panel2042, Panel2043, Panel2044, Panel2045, Panel2046, Panel2047, Panel2048, Panel2049, Panel2050, Panel2051, Panel2052, Panel2053, Panel2054, Panel2055, Panel2056, Panel2057, Panel2058, Panel2059}

        Select Case selection
            ' The first selection fills all sixty rows with addresses 42884 + i, so it covers
            ' 42884 to 42943. It ends just before the second selection's base of 42944.
            Case StringTable.GetString(169304)
                For i As Integer = 0 To panels.Length - 1
                    address = 42884 + i
                    panels(i).Visible = True
                    ' Each label's address is set to "0" first and then to its real address later
                    ' in the same pass.
                    basicLabels(i).PLCAddressValue = "0"
                    ' The row caption is a string-table prefix, then the row number, then a
                    ' string-table suffix. For example, row 3 shows the prefix, "3", then the
                    ' suffix.
                    labels(i).Text = StringTable.GetString(194672) & i.ToString() & StringTable.GetString(175432)
                    basicLabels(i).PLCAddressValue = address.ToString()
                    keyboardInputs(i).PLCAddressWriteValue.PLCAddress = address.ToString()
                Next
            Case StringTable.GetString(169276)
                ' The second selection uses only twelve rows. This loop first hides and unbinds
                ' all sixty rows so that rows 12 to 59 do not keep the previous selection's
                ' addresses or values.
                For i As Integer = 0 To panels.Length - 1
                    basicLabels(i).PLCAddressValue = "0"
                    basicLabels(i).Value = ""
                    panels(i).Visible = False
                Next
                For i As Integer = 0 To panels.Length - 1
                    ' Only rows 0 to 11 are shown, bound to addresses 42944 to 42955. The third
                    ' selection's base of 42956 follows directly after them.
                    If i < 12 Then
                        address = 42944 + i
                        panels(i).Visible = True
                        labels(i).Text = StringTable.GetString(194684) & i.ToString() & StringTable.GetString(175432)
                        basicLabels(i).PLCAddressValue = address.ToString()
                        keyboardInputs(i).PLCAddressWriteValue.PLCAddress = address.ToString()
                    End If
                Next
            Case StringTable.GetString(169332)
                ' The third selection fills all sixty rows with addresses 42956 to 43015. Every
                ' row is set visible again here, which undoes the hiding done by the second
                ' selection.
                For i As Integer = 0 To panels.Length - 1
                    address = 42956 + i
                    basicLabels(i).PLCAddressValue = "0"
                    panels(i).Visible = True
                    labels(i).Text = StringTable.GetString(194696) & i.ToString() & StringTable.GetString(175432)
                    basicLabels(i).PLCAddressValue = address.ToString()
                    keyboardInputs(i).PLCAddressWriteValue.PLCAddress = address.ToString()
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Highlights the clicked button in Panel2 and opens the matching light form. The three
    ''' registers are read only while the cached register fields are still empty, so later clicks
    ''' reuse the cached text.
    ''' </summary>
    Private Sub OnPanel2ButtonClick(sender As Object, e As EventArgs) Handles btnDigitalInput.Click, btnDigitalOutput.Click, btnAnalogInput.Click
        Dim btn As Button
        For Each ctrl As Control In Panel2.Controls
            ctrl.BackColor = Color.Silver
        Next
        CType(sender, Control).BackColor = Color.Green
        btn = CType(sender, Button)
        If _register40006Value = "" And _register40007Value = "" And _register40007Value = "" Then
            ' Each read gets the driver again from GetModbusTcp and casts it to ModbusBase. If a
            ' Read throws, SelectForm is not reached for this click.
            _register40006Value = CType(GetModbusTcp(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Read(CStr(40006)).ToString()
            _register40007Value = CType(GetModbusTcp(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Read(CStr(40007)).ToString()
            _register40008Value = CType(GetModbusTcp(), MfgControl.AdvancedHMI.Drivers.Modbus.ModbusBase).Read(CStr(40008)).ToString()
            ' Both branches open the form with the same call. The register read happens only on
            ' the first branch, before the form opens.
            SelectForm(btn.Name)
        Else
            SelectForm(btn.Name)
        End If
    End Sub

    ''' <summary>
    ''' Picks the form to open by matching the button name against string-table entries. If the name
    ''' matches no entry, nothing is closed or opened.
    ''' </summary>
    Public Sub SelectForm(Form As String)
        Dim openForms As FormCollection = Application.OpenForms
        Select Case Form
            Case StringTable.GetString(30664)
                ' The loop walks backwards because Close removes the form from
                ' Application.OpenForms. A forward walk would shift the later indices and skip
                ' forms.
                For i As Integer = openForms.Count - 1 To 0 Step -1
                    ' Before opening a form, two other forms, matched by their names from the
                    ' string table, are closed.
                    If openForms(i).Name = StringTable.GetString(175612) Or openForms(i).Name = StringTable.GetString(175644) Then
                        openForms(i).Close()
                    End If
                Next
                Dim frm As New frmDigitalInputLight
                ' SetingOrMainForm is set before Show, so the new form has this value from the
                ' moment it is displayed. All three branches pass the same string-table entry.
                frm.SetingOrMainForm = StringTable.GetString(12548)
                frm.Show()
            Case StringTable.GetString(30728)
                For i As Integer = openForms.Count - 1 To 0 Step -1
                    ' This branch closes a different pair of names from the first branch. The
                    ' first name is shared with the first branch, and the second name is the one
                    ' that the third branch also closes.
                    If openForms(i).Name = StringTable.GetString(175612) Or openForms(i).Name = StringTable.GetString(175680) Then
                        openForms(i).Close()
                    End If
                Next
                Dim frm As New frmDigitalOutputLight
                frm.SetingOrMainForm = StringTable.GetString(12548)
                frm.Show()
            Case StringTable.GetString(30796)
                For i As Integer = openForms.Count - 1 To 0 Step -1
                    ' The third branch closes the second name from the first branch and the second
                    ' name from the second branch.
                    If openForms(i).Name = StringTable.GetString(175680) Or openForms(i).Name = StringTable.GetString(175644) Then
                        openForms(i).Close()
                    End If
                Next
                Dim frm As New frmAnalogInputLight
                frm.SetingOrMainForm = StringTable.GetString(12548)
                frm.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Runs on MouseEnter, not on a click, for sixteen configuration text boxes. The hovered box's
    ''' Name is passed to SystemConfiguration, so renaming a box changes what is looked up.
    ''' </summary>
    Private Sub OnConfigTextBoxClick(sender As Object, e As EventArgs) Handles txtDefault.MouseEnter, txtConfigurationReserved3.MouseEnter, txtMaxAnalogOutOutsChannals.MouseEnter, txtConfigurationReserved5.MouseEnter, txtSystemFrequency.MouseEnter, txtMaxAnalogOutOutsSettings.MouseEnter, txtConfigurationReserved4.MouseEnter, txtSettingsGroup.MouseEnter, txtMaximumAnalogInput.MouseEnter, txtLCDType.MouseEnter, txtMaximumDigitalOutputs.MouseEnter, txtPasswordLevel1.MouseEnter, txtFrimwareVersion.MouseEnter, txtMaximumDigitalInputs.MouseEnter, txtCompactIEDModem.MouseEnter, txtPasswordLevel2.MouseEnter
        Dim name As String = CType(sender, TextBox).Name
        SystemConfiguration(name)
    End Sub

    ''' <summary>
    ''' Runs on MouseLeave for the same sixteen boxes and puts txtHelp back to one fixed
    ''' string-table text, whatever the hovered box showed.
    ''' </summary>
    Private Sub OnHelpButtonClick(sender As Object, e As EventArgs) Handles txtDefault.MouseLeave, txtConfigurationReserved3.MouseLeave, txtMaxAnalogOutOutsChannals.MouseLeave, txtConfigurationReserved5.MouseLeave, txtSystemFrequency.MouseLeave, txtMaxAnalogOutOutsSettings.MouseLeave, txtConfigurationReserved4.MouseLeave, txtSettingsGroup.MouseLeave, txtMaximumAnalogInput.MouseLeave, txtLCDType.MouseLeave, txtMaximumDigitalOutputs.MouseLeave, txtPasswordLevel1.MouseLeave, txtFrimwareVersion.MouseLeave, txtMaximumDigitalInputs.MouseLeave, txtCompactIEDModem.MouseLeave, txtPasswordLevel2.MouseLeave
        txtHelp.Text = StringTable.GetString(4374)
    End Sub
End Class
