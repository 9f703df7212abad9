Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Option 0 uses label 48. Its first radio button is RadioButton98, its partner is
    ''' RadioButton97 and its button is btnInv49, so option k maps to RadioButton(98 + 2k),
    ''' RadioButton(97 + 2k) and btnInv(49 + k).
    ''' </summary>
    Private Sub OnPrimaryOption0Checked(sender As Object, e As EventArgs) Handles RadioButton98.CheckedChanged
        ' CheckedChanged fires both when a button becomes checked and when it becomes unchecked.
        ' This guard lets only the newly checked button act, so one switch gives one write rather
        ' than two.
        If RadioButton98.Checked Then
            _statusText = GetLabelText(48) 'this procedure check and get value of part of control point as dynamic
            ' The value is LowValues(0) and the target is the selected channel's address. An
            ' out-of-range _selectedChannel throws an IndexOutOfRangeException here, before
            ' anything is written.
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(0))
            ' _statusText2 is read right after the read/write call, so whatever that call leaves
            ' in it decides the color. The match is exact: under the default binary comparison,
            ' "write" or "Write " would go to the Else branch.
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ' The only difference from the branch above is passing 0 instead of the channel
                ' code. Any status other than "Write", including a value left over from an earlier
                ' call, gives the color for code 0.
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 0's second radio button. It runs the same steps as RadioButton98 but uses the
    ''' key "STP5_CNTRL", with no _0 suffix, and the value HighValues(0).
    ''' </summary>
    Private Sub OnSecondaryOption0Checked(sender As Object, e As EventArgs) Handles RadioButton97.CheckedChanged
        ' Same guard as the first button. Without it, unchecking this button while its partner is
        ' checked would write HighValues(0) as well.
        If RadioButton97.Checked Then
            _statusText = GetLabelText(48) 'this procedure check and get value of part of control point as dynamic
            ' Index 0 must stay the same in GetLabelText's argument minus 48 and in HighValues.
            ' Otherwise the status text and the written value would refer to different options.
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(0))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the button for option 0. A click has no Checked state to test, so every click runs a
    ''' full read/write, including repeated clicks.
    ''' </summary>
    Private Sub ApplyInverseOption0(sender As Object, e As EventArgs) Handles btnInv49.Click
        _statusText = GetLabelText(48)  'this procedure check and get value of part of control point as dynamic
        ' ideantifyInverce gets the channel code and the option index 0. Only an exact result of
        ' "invers" selects the first branch; any other string, including Nothing, which VB
        ' compares as an empty string, takes the Else branch.
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 0) = "invers" Then ' check feedback as inverce logic
            ' The inverse branch writes HighValues(0) under "invers", with the channel code as the
            ' first argument.
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(0))
        Else
            ' The non-inverse branch writes the same key and value as RadioButton98, that is,
            ' LowValues(0) under "STP5_CNTRL_0".
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(0))
        End If
        ' Recoloring here does not depend on _statusText2: it passes the channel code after either
        ' branch, so each click ends with a recolor.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 1 uses label 49. Its first radio button is RadioButton100 (98 + 2·1), its partner is
    ''' RadioButton99 and its button is btnInv50.
    ''' </summary>
    Private Sub OnPrimaryOption1Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton100.CheckedChanged
        If RadioButton100.Checked Then
            ' The label index is the option index plus 48, so option 1 reads label 49. Editing one
            ' number without the other makes the status text point at a different row from the
            ' value.
            _statusText = GetLabelText(49) 'this procedure check and get value of part of control point as dynamic
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(1))
            ' The same rule applies as for option 0: an exact "Write" recolors with the channel
            ' code, and anything else recolors with 0.
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 1's second radio button. It writes HighValues(1) under "STP5_CNTRL" to the
    ''' selected channel's address.
    ''' </summary>
    Private Sub OnSecondaryOption1Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton99.CheckedChanged
        ' The guard means the handler does nothing while this button is being unchecked.
        If RadioButton99.Checked Then
            _statusText = GetLabelText(49) 'this procedure check and get value of part of control point as dynamic
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(1))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 1's button, btnInv50. Index 1 goes to ideantifyInverce and also picks
    ''' HighValues(1) or LowValues(1), so all three must agree.
    ''' </summary>
    Private Sub ApplyInverseOption1(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv50.Click
        _statusText = GetLabelText(49)  'this procedure check and get value of part of control point as dynamic
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 1) = "invers" Then ' check feedback as inverce logic
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(1))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(1))
        End If
        ' This runs after either branch, so every click on btnInv50 ends with a recolor using the
        ' channel code.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 2 uses label 50. Its first radio button is RadioButton102 (98 + 2·2), its partner is
    ''' RadioButton101 and its button is btnInv51.
    ''' </summary>
    Private Sub OnPrimaryOption2Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton102.CheckedChanged
        If RadioButton102.Checked Then
            _statusText = GetLabelText(50) 'this procedure check and get value of part of control point as dynamic
            ' LowValues(2) goes under "STP5_CNTRL_0", the same key used by every first radio
            ' button in this class.
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(2))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 2's second radio button. It writes HighValues(2) under "STP5_CNTRL".
    ''' </summary>
    Private Sub OnSecondaryOption2Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton101.CheckedChanged
        If RadioButton101.Checked Then
            _statusText = GetLabelText(50) 'this procedure check and get value of part of control point as dynamic
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(2))
            ' Only the exact status "Write" keeps the channel code for recoloring; otherwise 0 is
            ' passed.
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 2's button, btnInv51 (49 + 2). It chooses between HighValues(2) under
    ''' "invers" and LowValues(2) under "STP5_CNTRL_0".
    ''' </summary>
    Private Sub ApplyInverseOption2(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv51.Click
        _statusText = GetLabelText(50)  'this procedure check and get value of part of control point as dynamic
        ' The result of ideantifyInverce is compared as a string. A non-string result is converted
        ' to a string first, so only a value equal to "invers" takes the inverse branch.
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 2) = "invers" Then ' check feedback as inverce logic
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(2))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(2))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 3 uses label 51. A worked example of the mapping: 98 + 2·3 = 104 gives this button
    ''' and 97 + 2·3 = 103 gives its partner.
    ''' </summary>
    Private Sub OnPrimaryOption3Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton104.CheckedChanged
        If RadioButton104.Checked Then
            _statusText = GetLabelText(51) 'this procedure check and get value of part of control point as dynamic
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(3))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 3's second radio button, RadioButton103. It writes HighValues(3) under
    ''' "STP5_CNTRL".
    ''' </summary>
    Private Sub OnSecondaryOption3Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton103.CheckedChanged
        If RadioButton103.Checked Then
            _statusText = GetLabelText(51) 'this procedure check and get value of part of control point as dynamic
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(3))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 3's button, btnInv52 (49 + 3). The same index 3 is passed to ideantifyInverce
    ''' and used in both value arrays.
    ''' </summary>
    Private Sub ApplyInverseOption3(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv52.Click
        _statusText = GetLabelText(51)  'this procedure check and get value of part of control point as dynamic
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 3) = "invers" Then ' check feedback as inverce logic
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(3))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(3))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 4 uses label 52. Its first radio button is RadioButton106, its partner is
    ''' RadioButton105 and its button is btnInv53.
    ''' </summary>
    Private Sub OnPrimaryOption4Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton106.CheckedChanged
        If RadioButton106.Checked Then
            _statusText = GetLabelText(52) 'this procedure check and get value of part of control point as dynamic
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(4))
            ' The recolor waits until after ReadAndWritevalueForDI_AI so that it sees the
            ' _statusText2 left by that call.
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 4's second radio button. It writes HighValues(4) under "STP5_CNTRL".
    ''' </summary>
    Private Sub OnSecondaryOption4Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton105.CheckedChanged
        If RadioButton105.Checked Then
            _statusText = GetLabelText(52) 'this procedure check and get value of part of control point as dynamic
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(4))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 4's button, btnInv53. It writes HighValues(4) when ideantifyInverce returns
    ''' "invers" for index 4, and LowValues(4) otherwise.
    ''' </summary>
    Private Sub ApplyInverseOption4(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv53.Click
        _statusText = GetLabelText(52)  'this procedure check and get value of part of control point as dynamic
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 4) = "invers" Then ' check feedback as inverce logic
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(4))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(4))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 5 uses label 53. Its first radio button is RadioButton108, its partner is
    ''' RadioButton107 and its button is btnInv54, and it writes LowValues(5).
    ''' </summary>
    Private Sub OnPrimaryOption5Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton108.CheckedChanged
        If RadioButton108.Checked Then
            _statusText = GetLabelText(53) 'this procedure check and get value of part of control point as dynamic
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(5))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 5's second radio button, RadioButton107. It writes HighValues(5) under
    ''' "STP5_CNTRL".
    ''' </summary>
    Private Sub OnSecondaryOption5Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton107.CheckedChanged
        If RadioButton107.Checked Then
            _statusText = GetLabelText(53) 'this procedure check and get value of part of control point as dynamic
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(5))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 5's button, btnInv54. _statusText is set to label 53 before the branch, so
    ''' both branches run with the same status text.
    ''' </summary>
    Private Sub ApplyInverseOption5(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv54.Click
        _statusText = GetLabelText(53)  'this procedure check and get value of part of control point as dynamic
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 5) = "invers" Then ' check feedback as inverce logic
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(5))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(5))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 6 uses label 54. Its first radio button is RadioButton110, its partner is
    ''' RadioButton109 and its button is btnInv55.
    ''' </summary>
    Private Sub OnPrimaryOption6Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton110.CheckedChanged
        If RadioButton110.Checked Then
            _statusText = GetLabelText(54) 'this procedure check and get value of part of control point as dynamic
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(6))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 6's second radio button. It writes HighValues(6) under "STP5_CNTRL".
    ''' </summary>
    Private Sub OnSecondaryOption6Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton109.CheckedChanged
        If RadioButton109.Checked Then
            _statusText = GetLabelText(54) 'this procedure check and get value of part of control point as dynamic
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(6))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 6's button, btnInv55. It uses the index 6 in ideantifyInverce, HighValues and
    ''' LowValues.
    ''' </summary>
    Private Sub ApplyInverseOption6(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv55.Click
        _statusText = GetLabelText(54)  'this procedure check and get value of part of control point as dynamic
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 6) = "invers" Then ' check feedback as inverce logic
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(6))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(6))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 7 uses label 55. Its first radio button is RadioButton112, its partner is
    ''' RadioButton111 and its button is btnInv56.
    ''' </summary>
    Private Sub OnPrimaryOption7Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton112.CheckedChanged
        If RadioButton112.Checked Then
            _statusText = GetLabelText(55) 'this procedure check and get value of part of control point as dynamic
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(7))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 7's second radio button. It writes HighValues(7) under "STP5_CNTRL".
    ''' </summary>
    Private Sub OnSecondaryOption7Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton111.CheckedChanged
        If RadioButton111.Checked Then
            _statusText = GetLabelText(55) 'this procedure check and get value of part of control point as dynamic
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(7))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 7's button, btnInv56 (49 + 7). It chooses between HighValues(7) under
    ''' "invers" and LowValues(7) under "STP5_CNTRL_0".
    ''' </summary>
    Private Sub ApplyInverseOption7(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv56.Click
        _statusText = GetLabelText(55)  'this procedure check and get value of part of control point as dynamic
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 7) = "invers" Then ' check feedback as inverce logic
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(7))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(7))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 8 uses label 56. Its first radio button is RadioButton114 (98 + 2·8), its partner is
    ''' RadioButton113 and its button is btnInv57.
    ''' </summary>
    Private Sub OnPrimaryOption8Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton114.CheckedChanged
        If RadioButton114.Checked Then
            _statusText = GetLabelText(56) 'this procedure check and get value of part of control point as dynamic
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(8))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel) 'Update Lable Guide Color
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Options 8 to 15 (labels 56 to 63) complete row 3 in the form of the options above.
    ''' </summary>
    Private Sub OnSecondaryOption8Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton113.CheckedChanged
        ' This is the body of option 8's second radio button. The guard skips the uncheck event,
        ' and the handler writes HighValues(8) under "STP5_CNTRL".
        If RadioButton113.Checked Then
            _statusText = GetLabelText(56)
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(8))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 8's button, btnInv57. Index 8 drives both the inverse test and the choice of
    ''' HighValues(8) or LowValues(8).
    ''' </summary>
    Private Sub ApplyInverseOption8(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv57.Click
        _statusText = GetLabelText(56)
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 8) = "invers" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(8))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(8))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 9 uses label 57. Its first radio button is RadioButton116, its partner is
    ''' RadioButton115 and its button is btnInv58.
    ''' </summary>
    Private Sub OnPrimaryOption9Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton116.CheckedChanged
        If RadioButton116.Checked Then
            _statusText = GetLabelText(57)
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(9))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 9's second radio button. It writes HighValues(9) under "STP5_CNTRL".
    ''' </summary>
    Private Sub OnSecondaryOption9Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton115.CheckedChanged
        If RadioButton115.Checked Then
            _statusText = GetLabelText(57)
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(9))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 9's button, btnInv58. Its branches and recolor follow the same pattern as
    ''' every other button here.
    ''' </summary>
    Private Sub ApplyInverseOption9(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv58.Click
        _statusText = GetLabelText(57)
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 9) = "invers" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(9))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(9))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 10 uses label 58. Its first radio button is RadioButton118 (98 + 2·10), its partner
    ''' is RadioButton117 and its button is btnInv59.
    ''' </summary>
    Private Sub OnPrimaryOption10Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton118.CheckedChanged
        If RadioButton118.Checked Then
            _statusText = GetLabelText(58)
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(10))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 10's second radio button. It writes HighValues(10) under "STP5_CNTRL".
    ''' </summary>
    Private Sub OnSecondaryOption10Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton117.CheckedChanged
        If RadioButton117.Checked Then
            _statusText = GetLabelText(58)
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(10))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 10's button, btnInv59 (49 + 10). It passes index 10 to ideantifyInverce.
    ''' </summary>
    Private Sub ApplyInverseOption10(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv59.Click
        _statusText = GetLabelText(58)
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 10) = "invers" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(10))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(10))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 11 uses label 59. Its first radio button is RadioButton120, its partner is
    ''' RadioButton119 and its button is btnInv60.
    ''' </summary>
    Private Sub OnPrimaryOption11Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton120.CheckedChanged
        If RadioButton120.Checked Then
            _statusText = GetLabelText(59)
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(11))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 11's second radio button. It writes HighValues(11) under "STP5_CNTRL".
    ''' </summary>
    Private Sub OnSecondaryOption11Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton119.CheckedChanged
        If RadioButton119.Checked Then
            _statusText = GetLabelText(59)
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(11))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 11's button, btnInv60. It writes HighValues(11) or LowValues(11) depending on
    ''' the inverse test.
    ''' </summary>
    Private Sub ApplyInverseOption11(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv60.Click
        _statusText = GetLabelText(59)
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 11) = "invers" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(11))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(11))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 12 uses label 60. Its first radio button is RadioButton122, its partner is
    ''' RadioButton121 and its button is btnInv61.
    ''' </summary>
    Private Sub OnPrimaryOption12Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton122.CheckedChanged
        If RadioButton122.Checked Then
            _statusText = GetLabelText(60)
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(12))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 12's second radio button. It writes HighValues(12) under "STP5_CNTRL".
    ''' </summary>
    Private Sub OnSecondaryOption12Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton121.CheckedChanged
        If RadioButton121.Checked Then
            _statusText = GetLabelText(60)
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(12))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 12's button, btnInv61. It passes index 12 to ideantifyInverce and both value
    ''' arrays.
    ''' </summary>
    Private Sub ApplyInverseOption12(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv61.Click
        _statusText = GetLabelText(60)
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 12) = "invers" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(12))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(12))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 13 uses label 61. Its first radio button is RadioButton124, its partner is
    ''' RadioButton123 and its button is btnInv62.
    ''' </summary>
    Private Sub OnPrimaryOption13Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton124.CheckedChanged
        If RadioButton124.Checked Then
            _statusText = GetLabelText(61)
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(13))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 13's second radio button. It writes HighValues(13) under "STP5_CNTRL".
    ''' </summary>
    Private Sub OnSecondaryOption13Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton123.CheckedChanged
        If RadioButton123.Checked Then
            _statusText = GetLabelText(61)
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(13))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 13's button, btnInv62. Each click recolors with the channel code after
    ''' writing.
    ''' </summary>
    Private Sub ApplyInverseOption13(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv62.Click
        _statusText = GetLabelText(61)
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 13) = "invers" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(13))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(13))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 14 uses label 62. Its first radio button is RadioButton126, its partner is
    ''' RadioButton125 and its button is btnInv63.
    ''' </summary>
    Private Sub OnPrimaryOption14Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton126.CheckedChanged
        If RadioButton126.Checked Then
            _statusText = GetLabelText(62)
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(14))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 14's second radio button. It writes HighValues(14) under "STP5_CNTRL".
    ''' </summary>
    Private Sub OnSecondaryOption14Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton125.CheckedChanged
        If RadioButton125.Checked Then
            _statusText = GetLabelText(62)
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(14))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 14's button, btnInv63. It passes index 14 to ideantifyInverce and uses it for
    ''' the written value.
    ''' </summary>
    Private Sub ApplyInverseOption14(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv63.Click
        _statusText = GetLabelText(62)
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 14) = "invers" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(14))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(14))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

    ''' <summary>
    ''' Option 15 uses label 63 and is the last one. Its first radio button is RadioButton128 (98 +
    ''' 2·15), its partner is RadioButton127 and its button is btnInv64.
    ''' </summary>
    Private Sub OnPrimaryOption15Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton128.CheckedChanged
        If RadioButton128.Checked Then
            _statusText = GetLabelText(63)
            ' Index 15 is the highest used, so LowValues needs at least sixteen elements or this
            ' line throws.
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL_0", LowValues(15))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 15's second radio button. HighValues(15) also needs at least sixteen
    ''' elements.
    ''' </summary>
    Private Sub OnSecondaryOption15Checked(ByVal e As Object, ByVal o As System.EventArgs) Handles RadioButton127.CheckedChanged
        If RadioButton127.Checked Then
            _statusText = GetLabelText(63)
            ReadAndWritevalueForDI_AI(_channelAddresses(_selectedChannel), "STP5_CNTRL", HighValues(15))
            If _statusText2 = "Write" Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), 0, _selectedChannel)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is option 15's button, btnInv64 (49 + 15), which closes the label range 48 to 63
    ''' covered by this class.
    ''' </summary>
    Private Sub ApplyInverseOption15(ByVal e As Object, ByVal o As System.EventArgs) Handles btnInv64.Click
        _statusText = GetLabelText(63)
        If Me.ideantifyInverce(_channelCodes(_selectedChannel), 15) = "invers" Then
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "invers", HighValues(15))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes(_selectedChannel), "STP5_CNTRL_0", LowValues(15))
        End If
        ' This is the last recolor in the class. Like every button handler, it passes the channel
        ' code whatever _statusText2 holds.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_selectedChannel), _channelCodes(_selectedChannel), _selectedChannel)
    End Sub

End Class
