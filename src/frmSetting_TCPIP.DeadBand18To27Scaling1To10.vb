Partial Class frmSetting_TCPIP
    Inherits Form

    '''Event that sets the read and write address when user selects a new item in the cmbDeadBand18 combo box.
    Private Sub cmbDeadBand18_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDeadBand18.SelectedIndexChanged
      ' SelectedIndex is -1 when the list has no selection, for example after it is cleared or
      ' reset in code. Without this guard the address would work out to the base minus one (42350
      ' here). The shown value is cleared before the address moves, so a reading from the previous
      ' register is not left beside the new address.
      If (cmbDeadBand18.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbDeadBand18.SelectedIndex
        Dim selecteditem = cmbDeadBand18.SelectedItem
        '' deadband Item clear value
        lblDeadBand18.Value = String.Empty
        '' Update the display for deadband
        setFaultDetectionConfigurationForDeadBand18(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Each deadband list maps its zero-based index onto a block of 25 consecutive registers.
    ''' DeadBand18 starts at 42351, DeadBand19 at 42376, and so on up to DeadBand27 at 42576. Index
    ''' 0 gives "42351" and index 24 gives "42375". Index 25 would give 42376, the first register of
    ''' DeadBand19.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForDeadBand18(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42351.
      r = (42351 + sindex)
      ' The write field and the read label get the same register, so the value typed in is the one
      ' read back.
      txtDeadBand18.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblDeadBand18.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbDeadBand19 combo box.
    Private Sub cmbDeadBand19_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDeadBand19.SelectedIndexChanged
      ' Same guard and clearing order as DeadBand18.
      If (cmbDeadBand19.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbDeadBand19.SelectedIndex
        Dim selecteditem = cmbDeadBand19.SelectedItem
        '' deadband Item clear value
        lblDeadBand19.Value = String.Empty
        '' Update the display for deadband
        setFaultDetectionConfigurationForDeadBand19(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42376 is 42351 + 25. Index 3 gives "42379".
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForDeadBand19(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42376.
      r = (42376 + sindex)
      txtDeadBand19.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblDeadBand19.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbDeadBand20 combo box.
    Private Sub cmbDeadBand20_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDeadBand20.SelectedIndexChanged
      If (cmbDeadBand20.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbDeadBand20.SelectedIndex
        Dim selecteditem = cmbDeadBand20.SelectedItem
        '' deadband Item clear value
        lblDeadBand20.Value = String.Empty
        '' Update the display for deadband
        setFaultDetectionConfigurationForDeadBand20(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42401 is 42376 + 25. Index 0 gives "42401" and index 24 gives "42425".
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForDeadBand20(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42401.
      r = (42401 + sindex)
      txtDeadBand20.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblDeadBand20.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbDeadBand21 combo box.
    Private Sub cmbDeadBand21_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDeadBand21.SelectedIndexChanged
      If (cmbDeadBand21.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbDeadBand21.SelectedIndex
        Dim selecteditem = cmbDeadBand21.SelectedItem
        '' deadband Item clear value
        lblDeadBand21.Value = String.Empty
        '' Update the display for deadband
        setFaultDetectionConfigurationForDeadBand21(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42426 is 42401 + 25, so this block covers 42426 to 42450.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForDeadBand21(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42426.
      r = (42426 + sindex)
      txtDeadBand21.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblDeadBand21.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbDeadBand22 combo box.
    Private Sub cmbDeadBand22_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDeadBand22.SelectedIndexChanged
      If (cmbDeadBand22.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbDeadBand22.SelectedIndex
        Dim selecteditem = cmbDeadBand22.SelectedItem
        '' deadband Item clear value
        lblDeadBand22.Value = String.Empty
        '' Update the display for deadband
        setFaultDetectionConfigurationForDeadBand22(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42451 is 42426 + 25, so this block covers 42451 to 42475.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForDeadBand22(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42451.
      r = (42451 + sindex)
      txtDeadBand22.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblDeadBand22.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbDeadBand23 combo box.
    Private Sub cmbDeadBand23_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDeadBand23.SelectedIndexChanged
      If (cmbDeadBand23.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbDeadBand23.SelectedIndex
        Dim selecteditem = cmbDeadBand23.SelectedItem
        '' deadband Item clear value
        lblDeadBand23.Value = String.Empty
        '' Update the display for deadband
        setFaultDetectionConfigurationForDeadBand23(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42476 is 42451 + 25, so this block covers 42476 to 42500.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForDeadBand23(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42476.
      r = (42476 + sindex)
      txtDeadBand23.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblDeadBand23.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbDeadBand24 combo box.
    Private Sub cmbDeadBand24_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDeadBand24.SelectedIndexChanged
      If (cmbDeadBand24.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbDeadBand24.SelectedIndex
        Dim selecteditem = cmbDeadBand24.SelectedItem
        '' deadband Item clear value
        lblDeadBand24.Value = String.Empty
        '' Update the display for deadband
        setFaultDetectionConfigurationForDeadBand24(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42501 is 42476 + 25, so this block covers 42501 to 42525.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForDeadBand24(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42501.
      r = (42501 + sindex)
      txtDeadBand24.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblDeadBand24.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbDeadBand25 combo box.
    Private Sub cmbDeadBand25_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDeadBand25.SelectedIndexChanged
      If (cmbDeadBand25.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbDeadBand25.SelectedIndex
        Dim selecteditem = cmbDeadBand25.SelectedItem
        '' deadband Item clear value
        lblDeadBand25.Value = String.Empty
        '' Update the display for deadband
        setFaultDetectionConfigurationForDeadBand25(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42526 is 42501 + 25, so this block covers 42526 to 42550.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForDeadBand25(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42526.
      r = (42526 + sindex)
      txtDeadBand25.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblDeadBand25.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbDeadBand26 combo box.
    Private Sub cmbDeadBand26_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDeadBand26.SelectedIndexChanged
      If (cmbDeadBand26.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbDeadBand26.SelectedIndex
        Dim selecteditem = cmbDeadBand26.SelectedItem
        '' deadband Item clear value
        lblDeadBand26.Value = String.Empty
        '' Update the display for deadband
        setFaultDetectionConfigurationForDeadBand26(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42551 is 42526 + 25, so this block covers 42551 to 42575.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForDeadBand26(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42551.
      r = (42551 + sindex)
      txtDeadBand26.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblDeadBand26.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbDeadBand27 combo box.
    Private Sub cmbDeadBand27_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDeadBand27.SelectedIndexChanged
      If (cmbDeadBand27.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbDeadBand27.SelectedIndex
        Dim selecteditem = cmbDeadBand27.SelectedItem
        '' deadband Item clear value
        lblDeadBand27.Value = String.Empty
        '' Update the display for deadband
        setFaultDetectionConfigurationForDeadBand27(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42576 is 42551 + 25, but it sits only 7 below AIScaling1's base of 42583. Index 7 here
    ''' gives 42583, the same register as AIScaling1 index 0. Entries from index 7 onward therefore
    ''' address AIScaling1's registers, not a block of their own.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForDeadBand27(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42576.
      r = (42576 + sindex)
      txtDeadBand27.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblDeadBand27.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbReserved combo box.
    Private Sub cmbReserved_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbReserved.SelectedIndexChanged
      ' Like the deadband and AIScaling handlers, this one clears lblReserved.Value before the
      ' address changes.
      If (cmbReserved.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbReserved.SelectedIndex
        Dim selecteditem = cmbReserved.SelectedItem
        '' Reserved Item clear value
        lblReserved.Value = String.Empty
        '' Update the display for Reserved
        setFaultDetectionConfigurationForReserved(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Reserved entries have no common base. Each index reads its own fixed StringTable.AZASnYCh9yq
    ''' entry, so an item added to cmbReserved needs its own Case. sindex is ByRef but is never
    ''' assigned here, so the caller's variable is left unchanged.
    ''' </summary>
    Public Sub setFaultDetectionConfigurationForReserved(ByRef sindex As Integer)
      ' An index outside 0 to 34 matches no Case, and both addresses keep whatever they held
      ' before.
      Select Case sindex
        Case 0
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170712)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170712)
        Case 1
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170726)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170726)
        Case 2
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170740)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170740)
        Case 3
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170684)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170684)
        Case 4
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170810)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170810)
        Case 5
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170824)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170824)
        Case 6
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170838)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170838)
        Case 7
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170852)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170852)
        Case 8
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170866)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170866)
        Case 9
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170880)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170880)
        Case 10
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170894)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170894)
        Case 11
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170908)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170908)
        Case 12
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170922)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170922)
        Case 13
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170936)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170936)
        Case 14
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170950)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170950)
        Case 15
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(171006)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(171006)
        Case 16
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170964)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170964)
        Case 17
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(171020)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(171020)
        Case 18
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(175218)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(175218)
        Case 19
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(170978)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170978)
        Case 20
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(175232)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(175232)
        Case 21
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(171034)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(171034)
        Case 22
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(175246)
          ' In this case the read label takes a different entry from the write field.
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(170782)
        Case 23
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(175260)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(175260)
        Case 24
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(175274)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(175274)
        Case 25
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(171048)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(171048)
        Case 26
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(175288)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(175288)
        Case 27
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(175302)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(175302)
        Case 28
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(175316)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(175316)
        Case 29
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(175330)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(175330)
        Case 30
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(175344)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(175344)
        Case 31
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(175358)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(175358)
        Case 32
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(175372)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(175372)
        Case 33
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(175386)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(175386)
        Case 34
          txtReserved.PLCAddressWriteValue.PLCAddress = StringTable.AZASnYCh9yq(175400)
          lblReserved.PLCAddressValue = StringTable.AZASnYCh9yq(175400)
      End Select
    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbAIScaling1 combo box.
    Private Sub cmbAIScaling1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAIScaling1.SelectedIndexChanged
      ' Same guard and clearing order as the deadband handlers. This handler additionally records
      ' the item's text.
      If (cmbAIScaling1.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbAIScaling1.SelectedIndex
        Dim selecteditem = cmbAIScaling1.SelectedItem
        ' SelectedItem is not Nothing while SelectedIndex is above -1, so ToString is only reached
        ' with a real selection.
        _aiScalingSelectedText = selecteditem.ToString()
        '' AIScaling Item clear value
        lblAIScaling1.Value = String.Empty
        '' Update the display for AIScaling
        setFaultDetectionConfigurationForAIScaling1(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' The AIScaling blocks are 20 registers apart: 42583, 42603, and so on up to 42763. Index 0
    ''' gives "42583" and index 19 gives "42602". Index 20 would give 42603, the first register of
    ''' AIScaling2.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForAIScaling1(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42583.
      r = (42583 + sindex)
      ' The write field and the read label share the register, as in the deadband setters.
      txtAIScaling1.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblAIScaling1.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbAIScaling2 combo box.
    Private Sub cmbAIScaling2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAIScaling2.SelectedIndexChanged
      If (cmbAIScaling2.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbAIScaling2.SelectedIndex
        Dim selecteditem = cmbAIScaling2.SelectedItem
        '' AIScaling Item clear value
        lblAIScaling2.Value = String.Empty
        '' Update the display for AIScaling
        setFaultDetectionConfigurationForAIScaling2(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42603 is 42583 + 20, so this block covers 42603 to 42622.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForAIScaling2(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42603.
      r = (42603 + sindex)
      txtAIScaling2.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblAIScaling2.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbAIScaling3 combo box.
    Private Sub cmbAIScaling3_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAIScaling3.SelectedIndexChanged
      If (cmbAIScaling3.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbAIScaling3.SelectedIndex
        Dim selecteditem = cmbAIScaling3.SelectedItem
        '' AIScaling Item clear value
        lblAIScaling3.Value = String.Empty
        '' Update the display for AIScaling
        setFaultDetectionConfigurationForAIScaling3(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42623 is 42603 + 20, so this block covers 42623 to 42642.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForAIScaling3(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42623.
      r = (42623 + sindex)
      txtAIScaling3.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblAIScaling3.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbAIScaling4 combo box.
    Private Sub cmbAIScaling4_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAIScaling4.SelectedIndexChanged
      If (cmbAIScaling4.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbAIScaling4.SelectedIndex
        Dim selecteditem = cmbAIScaling4.SelectedItem
        '' AIScaling Item clear value
        lblAIScaling4.Value = String.Empty
        '' Update the display for AIScaling
        setFaultDetectionConfigurationForAIScaling4(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42643 is 42623 + 20, so this block covers 42643 to 42662.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForAIScaling4(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42643.
      r = (42643 + sindex)
      txtAIScaling4.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblAIScaling4.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbAIScaling5 combo box.
    Private Sub cmbAIScaling5_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAIScaling5.SelectedIndexChanged
      If (cmbAIScaling5.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbAIScaling5.SelectedIndex
        Dim selecteditem = cmbAIScaling5.SelectedItem
        '' AIScaling Item clear value
        lblAIScaling5.Value = String.Empty
        '' Update the display for AIScaling
        setFaultDetectionConfigurationForAIScaling5(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42663 is 42643 + 20, so this block covers 42663 to 42682.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForAIScaling5(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42663.
      r = (42663 + sindex)
      txtAIScaling5.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblAIScaling5.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbAIScaling6 combo box.
    Private Sub cmbAIScaling6_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAIScaling6.SelectedIndexChanged
      If (cmbAIScaling6.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbAIScaling6.SelectedIndex
        Dim selecteditem = cmbAIScaling6.SelectedItem
        '' AIScaling Item clear value
        lblAIScaling6.Value = String.Empty
        '' Update the display for AIScaling
        setFaultDetectionConfigurationForAIScaling6(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42683 is 42663 + 20, so this block covers 42683 to 42702.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForAIScaling6(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42683.
      r = (42683 + sindex)
      txtAIScaling6.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblAIScaling6.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbAIScaling7 combo box.
    Private Sub cmbAIScaling7_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAIScaling7.SelectedIndexChanged
      If (cmbAIScaling7.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbAIScaling7.SelectedIndex
        Dim selecteditem = cmbAIScaling7.SelectedItem
        '' AIScaling Item clear value
        lblAIScaling7.Value = String.Empty
        '' Update the display for AIScaling
        setFaultDetectionConfigurationForAIScaling7(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42703 is 42683 + 20, so this block covers 42703 to 42722.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForAIScaling7(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42703.
      r = (42703 + sindex)
      txtAIScaling7.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblAIScaling7.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbAIScaling8 combo box.
    Private Sub cmbAIScaling8_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAIScaling8.SelectedIndexChanged
      If (cmbAIScaling8.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbAIScaling8.SelectedIndex
        Dim selecteditem = cmbAIScaling8.SelectedItem
        '' AIScaling Item clear value
        lblAIScaling8.Value = String.Empty
        '' Update the display for AIScaling
        setFaultDetectionConfigurationForAIScaling8(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42723 is 42703 + 20, so this block covers 42723 to 42742.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForAIScaling8(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42723.
      r = (42723 + sindex)
      txtAIScaling8.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblAIScaling8.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbAIScaling9 combo box.
    Private Sub cmbAIScaling9_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAIScaling9.SelectedIndexChanged
      If (cmbAIScaling9.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbAIScaling9.SelectedIndex
        Dim selecteditem = cmbAIScaling9.SelectedItem
        '' AIScaling Item clear value
        lblAIScaling9.Value = String.Empty
        '' Update the display for AIScaling
        setFaultDetectionConfigurationForAIScaling9(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42743 is 42723 + 20, so this block covers 42743 to 42762.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForAIScaling9(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42743.
      r = (42743 + sindex)
      txtAIScaling9.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblAIScaling9.PLCAddressValue = r.ToString()

    End Sub

    '''Event that sets the read and write address when user selects a new item in the cmbAIScaling10 combo box.
    Private Sub cmbAIScaling10_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAIScaling10.SelectedIndexChanged
      If (cmbAIScaling10.SelectedIndex > (-1)) Then
        Dim selectedIndex As Integer = cmbAIScaling10.SelectedIndex
        Dim selecteditem = cmbAIScaling10.SelectedItem
        '' AIScaling Item clear value
        lblAIScaling10.Value = String.Empty
        '' Update the display for AIScaling
        setFaultDetectionConfigurationForAIScaling10(selectedIndex)
      End If

    End Sub

    ''' <summary>
    ''' Base 42763 is 42743 + 20. Index 0 gives "42763" and index 19 gives "42782", the highest
    ''' register any AIScaling list reaches with 20 entries.
    ''' </summary>
    Private Sub setFaultDetectionConfigurationForAIScaling10(ByVal sindex As Integer)
      Dim r As Integer

      ''  offset is 42763.
      r = (42763 + sindex)
      ' Integer.ToString gives plain digits with no group separators, so the address string is
      ' just the register number, such as "42770".
      txtAIScaling10.PLCAddressWriteValue.PLCAddress = r.ToString()
      lblAIScaling10.PLCAddressValue = r.ToString()

    End Sub
End Class
