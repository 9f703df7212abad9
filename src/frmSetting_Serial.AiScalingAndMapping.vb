' Binds the settings form's analog-input scaling rows, I/O mapping rows and reserved
' fault-detection field to PLC register addresses. Each AdvancedHMI display label and keyboard
' input is pointed at a computed or tabled address. Each scaling combo's change handler blanks its
' label and calls a ShowScalingNAddress method, which writes base + index to both the text box's
' write target and the label's read address. A mapping button click highlights the button, keeps
' its Name in _helpTopic and hands that name to ShowMappingPanels, which rebinds up to sixty rows
' to one contiguous address range.
Imports AdvancedHMIDrivers
Imports System.Drawing.Printing

Partial Public Class frmSetting_Serial
    Inherits Form

    ''' <summary>
    ''' Picks the register that txtReserved writes and lblReserved reads by looking sindex up in a
    ''' fixed table of 35 entries, 0 to 34. The addresses follow no fixed step from sindex: case 2
    ''' gives 170740 while case 3 gives 170684. So the table can't be replaced by a formula, and new
    ''' entries must be added as explicit cases.
    ''' </summary>
    Public Sub setFaultDetectionConfigurationForReserved(ByRef sindex As Integer)
        ' There is no Case Else, so an sindex below 0 or above 34 leaves both controls bound to
        ' whatever address they had before; sindex is passed ByRef but is never changed here.
        Select Case sindex
            Case 0
                ' Each case sets the write target first and then the display address; when an
                ' entry changes, both lines of that case need editing together.
                txtReserved.PLCAddressWriteValue.PLCAddress = 170712 '170712 
                lblReserved.PLCAddressValue = 170712 '170712 
            Case 1
                txtReserved.PLCAddressWriteValue.PLCAddress = 170726 '170726 
                lblReserved.PLCAddressValue = 170726 '170726
            Case 2
                txtReserved.PLCAddressWriteValue.PLCAddress = 170740 '170740
                lblReserved.PLCAddressValue = 170740 '170740
            Case 3
                txtReserved.PLCAddressWriteValue.PLCAddress = 170684 '170684 
                lblReserved.PLCAddressValue = 170684 '170684
            Case 4
                txtReserved.PLCAddressWriteValue.PLCAddress = 170810 '170810 
                lblReserved.PLCAddressValue = 170810 '170810
            Case 5
                txtReserved.PLCAddressWriteValue.PLCAddress = 170824 '170824 
                lblReserved.PLCAddressValue = 170824 '170824 
            Case 6
                txtReserved.PLCAddressWriteValue.PLCAddress = 170838 '170838 
                lblReserved.PLCAddressValue = 170838 '170838 
            Case 7
                txtReserved.PLCAddressWriteValue.PLCAddress = 170852 '170852 
                lblReserved.PLCAddressValue = 170852 '170852 

            Case 8
                txtReserved.PLCAddressWriteValue.PLCAddress = 170866 '170866
                lblReserved.PLCAddressValue = 170866 '170866 

            Case 9
                txtReserved.PLCAddressWriteValue.PLCAddress = 170880 '170880 
                lblReserved.PLCAddressValue = 170880 '170880
            Case 10
                txtReserved.PLCAddressWriteValue.PLCAddress = 170894 '170894 
                lblReserved.PLCAddressValue = 170894 '170894 
            Case 11
                txtReserved.PLCAddressWriteValue.PLCAddress = 170908 '170908 
                lblReserved.PLCAddressValue = 170908 '170908
            Case 12
                txtReserved.PLCAddressWriteValue.PLCAddress = 170922 '170922
                lblReserved.PLCAddressValue = 170922 '170922 
            Case 13
                txtReserved.PLCAddressWriteValue.PLCAddress = 170936 '170936 
                lblReserved.PLCAddressValue = 170936 '170936
            Case 14
                txtReserved.PLCAddressWriteValue.PLCAddress = 170950 '170950
                lblReserved.PLCAddressValue = 170950 '170950
            Case 15
                txtReserved.PLCAddressWriteValue.PLCAddress = 171006 '171006
                lblReserved.PLCAddressValue = 171006 '171006
            Case 16
                txtReserved.PLCAddressWriteValue.PLCAddress = 170964 '170964 
                lblReserved.PLCAddressValue = 170964 '170964 
            Case 17
                txtReserved.PLCAddressWriteValue.PLCAddress = 171020 '171020
                lblReserved.PLCAddressValue = 171020 '171020
            Case 18
                txtReserved.PLCAddressWriteValue.PLCAddress = 175218 '175218
                lblReserved.PLCAddressValue = 175218 '175218
            Case 19
                txtReserved.PLCAddressWriteValue.PLCAddress = 170978 '170978
                lblReserved.PLCAddressValue = 170978 '170978 
            Case 20
                txtReserved.PLCAddressWriteValue.PLCAddress = 175232 '175232
                lblReserved.PLCAddressValue = 175232 '175232 

            Case 21
                txtReserved.PLCAddressWriteValue.PLCAddress = 171034 '171034
                lblReserved.PLCAddressValue = 171034 '171034
            Case 22
                txtReserved.PLCAddressWriteValue.PLCAddress = 175246 '175246
                lblReserved.PLCAddressValue = 170782 '170782

            Case 23
                txtReserved.PLCAddressWriteValue.PLCAddress = 175260 '175260
                lblReserved.PLCAddressValue = 175260 '175260 
            Case 24
                txtReserved.PLCAddressWriteValue.PLCAddress = 175274 '175274
                lblReserved.PLCAddressValue = 175274 '175274
            Case 25
                txtReserved.PLCAddressWriteValue.PLCAddress = 171048 '171048
                lblReserved.PLCAddressValue = 171048 '171048 
            Case 26
                txtReserved.PLCAddressWriteValue.PLCAddress = 175288 '175288
                lblReserved.PLCAddressValue = 175288 '175288
            Case 27
                txtReserved.PLCAddressWriteValue.PLCAddress = 175302 '175302
                lblReserved.PLCAddressValue = 175302 '175302
            Case 28
                txtReserved.PLCAddressWriteValue.PLCAddress = 175316 '175316
                lblReserved.PLCAddressValue = 175316 '175316
            Case 29
                txtReserved.PLCAddressWriteValue.PLCAddress = 175330 '175330
                lblReserved.PLCAddressValue = 175330 '175330
            Case 30
                txtReserved.PLCAddressWriteValue.PLCAddress = 175344 '175344
                lblReserved.PLCAddressValue = 175344 '175344
            Case 31
                txtReserved.PLCAddressWriteValue.PLCAddress = 175358 '175358
                lblReserved.PLCAddressValue = 175358 '175358
            Case 32
                txtReserved.PLCAddressWriteValue.PLCAddress = 175372 '175372
                lblReserved.PLCAddressValue = 175372 '175372
            Case 33
                txtReserved.PLCAddressWriteValue.PLCAddress = 175386 '175386
                lblReserved.PLCAddressValue = 175386 '175386
            Case 34
                txtReserved.PLCAddressWriteValue.PLCAddress = 175400 '175400
                lblReserved.PLCAddressValue = 175400 '175400

        End Select
    End Sub

    ''' <summary>
    ''' Resets all fifteen scaling rows at once: each label is bound to address 12574 and blanked,
    ''' and each combo shows "- Not Set -". The txtAIScaling write addresses are not touched and
    ''' keep whatever the last ShowScalingNAddress call set.
    ''' </summary>
    Private Sub ClearScalingControls()
        ' lblArray and cmbBoxArray are parallel: position k in both arrays belongs to scaling row
        ' k+1, so the two lists must stay in the same order.
        Dim lblArray() As AdvancedHMIControls.BasicLabel = {lblAIScaling1, lblAIScaling2, lblAIScaling3,
            lblAIScaling4, lblAIScaling5, lblAIScaling6, lblAIScaling7, lblAIScaling8, lblAIScaling9, lblAIScaling10, lblAIScaling11, lblAIScaling12,
            lblAIScaling13, lblAIScaling14, lblAIScaling15}
        Dim cmbBoxArray() As ComboBox = {cmbAIScaling1, cmbAIScaling2, cmbAIScaling3, cmbAIScaling4,
            cmbAIScaling5, cmbAIScaling6, cmbAIScaling7, cmbAIScaling8, cmbAIScaling9, cmbAIScaling10, cmbAIScaling11, cmbAIScaling12, cmbAIScaling13,
            cmbAIScaling14, cmbAIScaling15}

        ' The loop bound comes from lblArray alone, so cmbBoxArray needs at least as many entries
        ' or indexing it throws IndexOutOfRangeException.
        For count = 0 To lblArray.Length - 1
            lblArray(count).PLCAddressValue = 12574
            ' Clearing Value blanks the reading at once instead of leaving the old register's last
            ' value on screen.
            lblArray(count).Value = ""
            cmbBoxArray(count).Text = "- Not Set -"
        Next
    End Sub

    ''' <summary>
    ''' Runs when a scaling option is picked for row 1; the zero-based SelectedIndex becomes the
    ''' offset into that row's block of registers.
    ''' </summary>
    Private Sub OnScaling1Changed(sender As Object, e As EventArgs) Handles cmbAIScaling1.SelectedIndexChanged
        ' SelectedIndex is -1 when the selection is cleared; in that case the row keeps its
        ' current address and value.
        If cmbAIScaling1.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling1.SelectedIndex
            Dim selecedItem = cmbAIScaling1.SelectedItem
            ' Row 1 alone records the chosen item's text in _promptTextC; the handlers for rows 2
            ' to 15 read the item but store nothing.
            _promptTextC = selecedItem.ToString
            ' Blanked before rebinding so the previous register's reading is not shown against the
            ' new choice.
            lblAIScaling1.Value = ""
            ShowScaling1Address(index)
        End If
    End Sub

    ''' <summary>
    ''' Row 1's block starts at 42583. For example, index 3 gives 42586, which becomes both the
    ''' write address of txtAIScaling1 and the read address of lblAIScaling1.
    ''' </summary>
    Private Sub ShowScaling1Address(ByVal index As Integer)
        Dim address As Integer
        address = 42583 + index
        txtAIScaling1.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling1.PLCAddressValue = address.ToString
    End Sub

    ''' <summary>
    ''' Same flow as row 1: guard against -1, blank the label, then rebind through the row's own
    ''' address method.
    ''' </summary>
    Private Sub OnScaling2Changed(sender As Object, e As EventArgs) Handles cmbAIScaling2.SelectedIndexChanged
        If cmbAIScaling2.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling2.SelectedIndex
            Dim selecedItem = cmbAIScaling2.SelectedItem
            lblAIScaling2.Value = ""
            ShowScaling2Address(index)
        End If
    End Sub

    ''' <summary>
    ''' Row bases step by 20 from 42583 (row 2 is 42603, row 15 is 42863), so indexes 0 to 19 keep
    ''' each row inside its own block. Index 20 on row 2 would give 42623, which is row 3's first
    ''' address.
    ''' </summary>
    Private Sub ShowScaling2Address(ByVal index As Integer)
        Dim address As Integer
        address = 42603 + index

        txtAIScaling2.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling2.PLCAddressValue = address.ToString
    End Sub


    Private Sub OnScaling3Changed(sender As Object, e As EventArgs) Handles cmbAIScaling3.SelectedIndexChanged
        If cmbAIScaling3.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling3.SelectedIndex
            Dim selecedItem = cmbAIScaling3.SelectedItem
            lblAIScaling3.Value = ""
            ShowScaling3Address(index)
        End If
    End Sub

    ''' <summary>
    ''' For example, index 0 binds row 3 to 42623 and index 19 to 42642, one below row 4's base of
    ''' 42643.
    ''' </summary>
    Private Sub ShowScaling3Address(ByVal index As Integer)
        Dim address As Integer
        address = 42623 + index

        txtAIScaling3.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling3.PLCAddressValue = address.ToString
    End Sub

    Private Sub OnScaling4Changed(sender As Object, e As EventArgs) Handles cmbAIScaling4.SelectedIndexChanged
        If cmbAIScaling4.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling4.SelectedIndex
            Dim selecedItem = cmbAIScaling4.SelectedItem
            lblAIScaling4.Value = ""
            ShowScaling4Address(index)
        End If
    End Sub

    Private Sub ShowScaling4Address(ByVal index As Integer)
        Dim address As Integer
        address = 42643 + index

        txtAIScaling4.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling4.PLCAddressValue = address.ToString
    End Sub

    Private Sub OnScaling5Changed(sender As Object, e As EventArgs) Handles cmbAIScaling5.SelectedIndexChanged
        If cmbAIScaling5.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling5.SelectedIndex
            Dim selecedItem = cmbAIScaling5.SelectedItem
            lblAIScaling5.Value = ""
            ShowScaling5Address(index)
        End If
    End Sub

    Private Sub ShowScaling5Address(ByVal index As Integer)
        Dim address As Integer
        address = 42663 + index

        txtAIScaling5.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling5.PLCAddressValue = address.ToString
    End Sub

    Private Sub OnScaling6Changed(sender As Object, e As EventArgs) Handles cmbAIScaling6.SelectedIndexChanged
        If cmbAIScaling6.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling6.SelectedIndex
            Dim selecedItem = cmbAIScaling6.SelectedItem
            lblAIScaling6.Value = ""
            ShowScaling6Address(index)
        End If
    End Sub

    Private Sub ShowScaling6Address(ByVal index As Integer)
        Dim address As Integer
        ' Row 6 example: index 2 gives 42683 + 2 = 42685 for both the text box and the label.
        address = 42683 + index

        txtAIScaling6.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling6.PLCAddressValue = address.ToString
    End Sub

    Private Sub OnScaling7Changed(sender As Object, e As EventArgs) Handles cmbAIScaling7.SelectedIndexChanged
        If cmbAIScaling7.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling7.SelectedIndex
            Dim selecedItem = cmbAIScaling7.SelectedItem
            lblAIScaling7.Value = ""
            ShowScaling7Address(index)
        End If
    End Sub

    Private Sub ShowScaling7Address(ByVal index As Integer)
        Dim address As Integer
        address = 42703 + index

        txtAIScaling7.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling7.PLCAddressValue = address.ToString
    End Sub

    Private Sub OnScaling8Changed(sender As Object, e As EventArgs) Handles cmbAIScaling8.SelectedIndexChanged
        If cmbAIScaling8.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling8.SelectedIndex
            Dim selecedItem = cmbAIScaling8.SelectedItem
            lblAIScaling8.Value = ""
            ShowScaling8Address(index)
        End If
    End Sub

    Private Sub ShowScaling8Address(ByVal index As Integer)
        Dim address As Integer
        ' Row 8 example: index 10 gives 42733.
        address = 42723 + index

        txtAIScaling8.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling8.PLCAddressValue = address.ToString
    End Sub

    Private Sub OnScaling9Changed(sender As Object, e As EventArgs) Handles cmbAIScaling9.SelectedIndexChanged
        If cmbAIScaling9.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling9.SelectedIndex
            Dim selecedItem = cmbAIScaling9.SelectedItem
            lblAIScaling9.Value = ""
            ShowScaling9Address(index)
        End If
    End Sub

    Private Sub ShowScaling9Address(ByVal index As Integer)
        Dim address As Integer
        address = 42743 + index

        txtAIScaling9.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling9.PLCAddressValue = address.ToString
    End Sub

    Private Sub OnScaling10Changed(sender As Object, e As EventArgs) Handles cmbAIScaling10.SelectedIndexChanged
        If cmbAIScaling10.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling10.SelectedIndex
            Dim selecedItem = cmbAIScaling10.SelectedItem
            lblAIScaling10.Value = ""
            ShowScaling10Address(index)
        End If
    End Sub

    Private Sub ShowScaling10Address(ByVal index As Integer)
        Dim address As Integer
        address = 42763 + index

        txtAIScaling10.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling10.PLCAddressValue = address.ToString
    End Sub

    Private Sub OnScaling11Changed(sender As Object, e As EventArgs) Handles cmbAIScaling11.SelectedIndexChanged
        If cmbAIScaling11.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling11.SelectedIndex
            Dim selecedItem = cmbAIScaling11.SelectedItem
            lblAIScaling11.Value = ""
            ShowScaling11Address(index)
        End If
    End Sub

    Private Sub ShowScaling11Address(ByVal index As Integer)
        Dim address As Integer

        ' Row 11 example: index 0 gives 42783, twenty above row 10's base.
        address = 42783 + index

        txtAIScaling11.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling11.PLCAddressValue = address.ToString
    End Sub

    Private Sub OnScaling12Changed(sender As Object, e As EventArgs) Handles cmbAIScaling12.SelectedIndexChanged
        If cmbAIScaling12.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling12.SelectedIndex
            Dim selecedItem = cmbAIScaling12.SelectedItem
            lblAIScaling12.Value = ""
            ShowScaling12Address(index)
        End If
    End Sub

    Private Sub ShowScaling12Address(ByVal index As Integer)
        Dim address As Integer

        address = 42803 + index

        txtAIScaling12.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling12.PLCAddressValue = address.ToString
    End Sub

    Private Sub OnScaling13Changed(sender As Object, e As EventArgs) Handles cmbAIScaling13.SelectedIndexChanged
        If cmbAIScaling13.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling13.SelectedIndex
            Dim selecedItem = cmbAIScaling13.SelectedItem
            lblAIScaling13.Value = ""
            ShowScaling13Address(index)
        End If
    End Sub

    Private Sub ShowScaling13Address(ByVal index As Integer)
        Dim address As Integer

        address = 42823 + index

        txtAIScaling13.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling13.PLCAddressValue = address.ToString
    End Sub

    Private Sub OnScaling14Changed(sender As Object, e As EventArgs) Handles cmbAIScaling14.SelectedIndexChanged
        If cmbAIScaling14.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling14.SelectedIndex
            Dim selecedItem = cmbAIScaling14.SelectedItem
            lblAIScaling14.Value = ""
            ShowScaling14Address(index)
        End If
    End Sub

    Private Sub ShowScaling14Address(ByVal index As Integer)
        Dim address As Integer

        address = 42843 + index

        txtAIScaling14.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling14.PLCAddressValue = address.ToString
    End Sub

    Private Sub OnScaling15Changed(sender As Object, e As EventArgs) Handles cmbAIScaling15.SelectedIndexChanged
        If cmbAIScaling15.SelectedIndex > -1 Then
            Dim index As Integer = cmbAIScaling15.SelectedIndex
            Dim selecedItem = cmbAIScaling15.SelectedItem
            lblAIScaling15.Value = ""
            ShowScaling15Address(index)
        End If
    End Sub

    ''' <summary>
    ''' Last scaling row; its block ends at 42863 + 19 = 42882, below the first mapping address
    ''' 42884 used by ShowMappingPanels.
    ''' </summary>
    Private Sub ShowScaling15Address(ByVal index As Integer)
        Dim address As Integer

        address = 42863 + index

        txtAIScaling15.PLCAddressWriteValue.PLCAddress = address.ToString
        lblAIScaling15.PLCAddressValue = address.ToString
    End Sub

    ''' <summary>
    ''' Holds the Name of the last mapping button clicked; ShowMappingPanels and
    ''' UpdateLocalCheckBoxText both receive it to decide what to show.
    ''' </summary>
    Private _helpTopic As String

    ''' <summary>
    ''' One handler serves all three mapping buttons; the sender tells which one was pressed.
    ''' </summary>
    Private Sub OnMappingButtonClick(sender As Object, e As EventArgs) Handles btnDOMapping.Click, btnDIMapping.Click, btnAIMapping.Click
        Dim ctrl As Control
        ' Every control in panlMappingButton is first set back to Silver, so only the button just
        ' pressed ends up Green.
        For Each ctrl In panlMappingButton.Controls
            ctrl.BackColor = Color.Silver
        Next
        DirectCast(sender, Control).BackColor = Color.Green

        ' The cast works because this handler is attached only to Button controls.
        Dim pressedKey As Button = DirectCast(sender, Button)

        panlHelp.Visible = True
        panlReset.Visible = True

        ' ShowMappingPanels compares the button's Name against its StringTable entries. If a
        ' button is renamed so that no case matches, its rows are not rebound.
        _helpTopic = pressedKey.Name
        ' "btnMapping" is the one layout key used here; it shows panlReset and moves the button
        ' panel to (331, 46).
        ApplyMappingLayout("btnMapping")

        Call AutoMapBK_Rotation_Start()

        ShowMappingPanels(_helpTopic)
        UpdateLocalCheckBoxText(_helpTopic)
    End Sub

    ''' <summary>
    ''' Positions the mapping button panel for one of two keys. Any other string matches no case and
    ''' leaves panlReset and the panel location unchanged.
    ''' </summary>
    Private Sub ApplyMappingLayout(ByVal location As String)
        Select Case location
            Case "btnMapping"
                panlReset.Visible = True
                panlMappingButton.Location = New Point(331, 46)
            ' The empty key gives the other layout: panlReset hidden and the button panel at (171,
            ' 64).
            Case ""
                panlReset.Visible = False
                panlMappingButton.Location = New Point(171, 64)
        End Select
    End Sub

    ''' <summary>
    ''' Makes panlMapping visible and binds rows of controls to consecutive registers for the chosen
    ''' button. Row i is made of panels(i), labels(i), basicLabels(i) and keyboardInputs(i), so the
    ''' four arrays must list matching controls in the same order.
    ''' </summary>
    Private Sub ShowMappingPanels(selection As String)
        panlMapping.Visible = True
        Dim address As Integer
        ' Each array is declared with upper bound 59, so it holds sixty controls; the initializer
        ' must supply exactly sixty names or the code won't build.
        Dim basicLabels() As AdvancedHMIControls.BasicLabel = New AdvancedHMIControls.BasicLabel(59) {BasicLabel2000, BasicLabel2001, BasicLabel2002, BasicLabel2003, BasicLabel2004, BasicLabel2005, BasicLabel2006, BasicLabel2007, BasicLabel2008, BasicLabel2009, BasicLabel2010, BasicLabel2011, BasicLabel2012, BasicLabel2013, BasicLabel2014, BasicLabel2015, BasicLabel2016, BasicLabel2017, BasicLabel2018, BasicLabel2019, BasicLabel2020, BasicLabel2021, BasicLabel2022, BasicLabel2023, BasicLabel2024, BasicLabel2025, BasicLabel2026, BasicLabel2027, BasicLabel2028, BasicLabel2029, BasicLabel2030, BasicLabel2031, BasicLabel2032, BasicLabel2033, BasicLabel2034, BasicLabel2035, BasicLabel2036, BasicLabel2037, BasicLabel2038, BasicLabel2039, BasicLabel2040, BasicLabel2041, BasicLabel2042, BasicLabel2043, BasicLabel2044, BasicLabel2045, BasicLabel2046, BasicLabel2047, BasicLabel2048, BasicLabel2049, BasicLabel2050, BasicLabel2051, BasicLabel2052, BasicLabel2053, BasicLabel2054, BasicLabel2055, BasicLabel2056, BasicLabel2057, BasicLabel2058, BasicLabel2059}
        Dim keyboardInputs() As AdvancedHMIControls.KeyboardInput = New AdvancedHMIControls.KeyboardInput(59) {KeyboardInput2000, KeyboardInput2001, KeyboardInput2002, KeyboardInput2003, KeyboardInput2004, KeyboardInput2005, KeyboardInput2006, KeyboardInput2007, KeyboardInput2008, KeyboardInput2009, KeyboardInput2010, KeyboardInput2011, KeyboardInput2012, KeyboardInput2013, KeyboardInput2014, KeyboardInput2015, KeyboardInput2016, KeyboardInput2017, KeyboardInput2018, KeyboardInput2019, KeyboardInput2020, KeyboardInput2021, KeyboardInput2022, KeyboardInput2023, KeyboardInput2024, KeyboardInput2025, KeyboardInput2026, KeyboardInput2027, KeyboardInput2028, KeyboardInput2029, KeyboardInput2030, KeyboardInput2031, KeyboardInput2032, KeyboardInput2033, KeyboardInput2034, KeyboardInput2035, KeyboardInput2036, KeyboardInput2037, KeyboardInput2038, KeyboardInput2039, KeyboardInput2040, KeyboardInput2041, KeyboardInput2042, KeyboardInput2043, KeyboardInput2044, KeyboardInput2045, KeyboardInput2046, KeyboardInput2047, KeyboardInput2048, KeyboardInput2049, KeyboardInput2050, KeyboardInput2051, KeyboardInput2052, KeyboardInput2053, KeyboardInput2054, KeyboardInput2055, KeyboardInput2056, KeyboardInput2057, KeyboardInput2058, KeyboardInput2059}
        Dim labels() As Label = New Label(59) {Label2000, Label2001, Label2002, Label2003, Label2004, Label2005, Label2006, Label2007, Label2008, Label2009, Label2010, Label2011, Label2012, Label2013, Label2014, Label2015, Label2016, Label2017, Label2018, Label2019, Label2020, Label2021, Label2022, Label2023, Label2024, Label2025, Label2026, Label2027, Label2028, Label2029, Label2030, Label2031, Label2032, Label2033, Label2034, Label2035, Label2036, Label2037, Label2038, Label2039, Label2040, Label2041, Label2042, Label2043, Label2044, Label2045, Label2046, Label2047, Label2048, Label2049, Label2050, Label2051, Label2052, Label2053, Label2054, Label2055, Label2056, Label2057, Label2058, Label2059}
        Dim panels() As Panel = New Panel(59) {Panel2000, Panel2001, Panel2002, Panel2003, Panel2004, Panel2005, Panel2006, Panel2007, Panel2008, Panel2009, Panel2010, Panel2011, Panel2012, Panel2013, Panel2014, Panel2015, Panel2016, Panel2017, Panel2018, Panel2019, Panel2020, Panel2021, Panel2022, Panel2023, Panel2024, Panel2025, Panel2026, Panel2027, Panel2028, Panel2029, Panel2030, Panel2031, Panel2032, Panel2033, Panel2034, Panel2035, Panel2036, Panel2037, Panel2038, Panel2039, Panel2040, Panel2041, Panel2042, Panel2043, Panel2044, Panel2045, Panel2046, Panel2047, Panel2048, Panel2049, Panel2050, Panel2051, Panel2052, Panel2053, Panel2054, Panel2055, Panel2056, Panel2057, Panel2058, Panel2059}

        ' If selection matches none of the three StringTable values, only panlMapping's visibility
        ' changes and every row keeps its previous binding.
        Select Case selection
            Case StringTable.GetString(169304)
                For i As Integer = 0 To panels.Length - 1
                    ' Sixty rows bound to 42884 through 42943, one register per row.
                    address = 42884 + i
                    panels(i).Visible = True
                    ' The label is set to "0" and then to its real address within the same pass;
                    ' only the second value remains after the loop body.
                    basicLabels(i).PLCAddressValue = "0"
                    ' The caption is built from two StringTable pieces placed around the
                    ' zero-based row number.
                    labels(i).Text = StringTable.GetString(194672) & i.ToString() & StringTable.GetString(175432)
                    basicLabels(i).PLCAddressValue = address.ToString()
                    keyboardInputs(i).PLCAddressWriteValue.PLCAddress = address.ToString()
                Next
            ' This case hides all sixty rows and blanks their labels before showing only the first
            ' twelve. Rows 12 to 59 therefore stay hidden with address "0" and an empty value.
            Case StringTable.GetString(169276)
                For i As Integer = 0 To panels.Length - 1
                    basicLabels(i).PLCAddressValue = "0"
                    basicLabels(i).Value = ""
                    panels(i).Visible = False
                Next
                For i As Integer = 0 To panels.Length - 1
                    ' The twelve visible rows bind to 42944 through 42955, which begins right
                    ' after the sixty-row range ending at 42943.
                    If i < 12 Then
                        address = 42944 + i
                        panels(i).Visible = True
                        labels(i).Text = StringTable.GetString(194684) & i.ToString() & StringTable.GetString(175432)
                        basicLabels(i).PLCAddressValue = address.ToString()
                        keyboardInputs(i).PLCAddressWriteValue.PLCAddress = address.ToString()
                    End If
                Next
            ' Sixty rows bound to 42956 through 43015, continuing directly after the twelve-row
            ' range. Rows aren't hidden first here because every row is made visible and rebound
            ' in the loop.
            Case StringTable.GetString(169332)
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
    ''' Called by OnMappingButtonClick before the rows are shown. Neither this form nor its twin
    ''' says what it starts, so it does nothing.
    ''' </summary>
    Private Sub AutoMapBK_Rotation_Start()
    End Sub

    ''' <summary>
    ''' Called by OnMappingButtonClick with the pressed button's Name. Neither this form nor its
    ''' twin says what ChBoxLocal should then show, so it does nothing.
    ''' </summary>
    Private Sub UpdateLocalCheckBoxText(ByVal topic As String)
    End Sub

End Class
