' Handles the per-slot controls on the serial settings form: for each slot a pair of radio buttons
' and one "Inv" button each write a value for the selected channel and then recolor its label.
' Slots 9 to 15 index the channel arrays with _currentIndex, while slots 0 and 1 use CurrentSlot
' instead. Every handler first stores a label text in _statusText from GetLabelText, then calls
' ReadAndWritevalueForDI_AI, then ColorAnalizLableForEnOrDisOrInv, so the field already holds this
' row's label when those two calls run. The radio handlers also read _statusText2, which must be
' set elsewhere before a click.
Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form




    ''' <summary>
    ''' Primary radio of slot 9: passes the channel address with "1" and the slot's entry from
    ''' LowValues, then refreshes the label coloring.
    ''' </summary>
    Private Sub ApplySlot9Primary(e As [Object], o As EventArgs) Handles RadioButton148.CheckedChanged
        ' CheckedChanged fires for the radio being cleared as well as the one being set; this
        ' guard makes only the newly checked button act, so switching the pair gives one write,
        ' not two.
        If RadioButton148.Checked = True Then

            ' Label index is the slot number plus 64 for slots 9 to 15, so slot 9 reads label 73
            ' and slot 15 reads label 79.
            Me._statusText = GetLabelText(73)
            ' The primary radio always pairs "1" with LowValues, and the secondary always pairs
            ' "0" with HighValues; both index the arrays by slot number, so those arrays need at
            ' least 16 entries.
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), "1", LowValues(9))

            ' The comparison is an exact, case-sensitive string match, so any other value of
            ' _statusText2, including Nothing, takes the Else branch.
            If (Me._statusText2 = "BIT") Then

                ' In BIT mode the recolor gets the channel's code from _channelCodes.
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else

                ' Outside BIT mode the code argument is forced to 0 rather than read from
                ' _channelCodes.
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Secondary radio of slot 9: mirrors the primary handler but writes "0" with HighValues(9).
    ''' </summary>
    Private Sub ApplySlot9Secondary(e As [Object], o As EventArgs) Handles RadioButton147.CheckedChanged
        If RadioButton147.Checked = True Then

            Me._statusText = GetLabelText(73)
            ' Same address and label as the primary radio; only the value string and the limits
            ' array differ.
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), "0", HighValues(9))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Inv button for slot 9: unlike the radios, it has no checked guard and runs on every click.
    ''' </summary>
    Private Sub RefreshSlot9Status(e As [Object], o As EventArgs) Handles btnInv74.Click
        Me._statusText = GetLabelText(73)
        ' The channel code and the slot number 9 decide the branch; only an exact "NC" result
        ' takes the first path, and any other result falls to "NO".
        If ideantifyInverce(_channelCodes(_currentIndex), 9) = "NC" Then

            ' An "NC" result sends "NC" with HighValues, the same limits array the secondary radio
            ' uses.
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), "NC", HighValues(9))
        Else

            ' Any other result sends "NO" with LowValues, matching the primary radio's pairing.
            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), "NO", LowValues(9))

        End If

        ' The recolor passes the channel code whatever _statusText2 holds, unlike the radio
        ' handlers, which send 0 outside BIT mode.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)


    End Sub

    ''' <summary>
    ''' Slot 10 repeats the slot 9 pattern with label 74 and index 10 into LowValues and HighValues.
    ''' </summary>
    Private Sub ApplySlot10Primary(e As [Object], o As EventArgs) Handles RadioButton150.CheckedChanged
        If RadioButton150.Checked = True Then

            ' Slot 10 plus 64 gives label 74.
            Me._statusText = GetLabelText(74)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), "1", LowValues(10))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If

        End If
    End Sub

    Private Sub ApplySlot10Secondary(e As [Object], o As EventArgs) Handles RadioButton149.CheckedChanged
        If RadioButton149.Checked = True Then

            Me._statusText = GetLabelText(74)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), "0", HighValues(10))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If

        End If
    End Sub

    ''' <summary>
    ''' The Inv button number is one more than the label index: btnInv75 uses label 74 and slot 10.
    ''' </summary>
    Private Sub RefreshSlot10Status(e As [Object], o As EventArgs) Handles btnInv75.Click
        Me._statusText = GetLabelText(74)
        If ideantifyInverce(_channelCodes(_currentIndex), 10) = "NC" Then

            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), "NC", HighValues(10))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), "NO", LowValues(10))

        End If

        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)


    End Sub

    ''' <summary>
    ''' Slot 11 follows the same pattern: label 75, RadioButton152 for "1" and RadioButton151 for
    ''' "0".
    ''' </summary>
    Private Sub ApplySlot11Primary(e As [Object], o As EventArgs) Handles RadioButton152.CheckedChanged
        If RadioButton152.Checked = True Then

            Me._statusText = GetLabelText(75)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), "1", LowValues(11))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If

        End If
    End Sub

    Private Sub ApplySlot11Secondary(e As [Object], o As EventArgs) Handles RadioButton151.CheckedChanged
        If RadioButton151.Checked = True Then

            Me._statusText = GetLabelText(75)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), "0", HighValues(11))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Inv handler for slot 11: label 75, and slot 11 is passed to ideantifyInverce.
    ''' </summary>
    Private Sub RefreshSlot11Status(e As [Object], o As EventArgs) Handles btnInv76.Click
        Me._statusText = GetLabelText(75)
        If ideantifyInverce(_channelCodes(_currentIndex), 11) = "NC" Then

            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), "NC", HighValues(11))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), "NO", LowValues(11))

        End If

        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)


    End Sub

    ''' <summary>
    ''' Slot 12 uses label 76; each pair has an even-numbered primary radio and the odd number just
    ''' below it as secondary.
    ''' </summary>
    Private Sub ApplySlot12Primary(e As [Object], o As EventArgs) Handles RadioButton154.CheckedChanged
        If RadioButton154.Checked = True Then

            Me._statusText = GetLabelText(76)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), "1", LowValues(12))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If

        End If
    End Sub

    Private Sub ApplySlot12Secondary(e As [Object], o As EventArgs) Handles RadioButton153.CheckedChanged
        If RadioButton153.Checked = True Then

            Me._statusText = GetLabelText(76)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), "0", HighValues(12))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Inv handler for slot 12, with label 76.
    ''' </summary>
    Private Sub RefreshSlot12Status(e As [Object], o As EventArgs) Handles btnInv77.Click
        Me._statusText = GetLabelText(76)
        If ideantifyInverce(_channelCodes(_currentIndex), 12) = "NC" Then

            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), "NC", HighValues(12))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), "NO", LowValues(12))

        End If

        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)


    End Sub

    ''' <summary>
    ''' Slot 13 uses label 77 and index 13 into the limit arrays.
    ''' </summary>
    Private Sub ApplySlot13Primary(e As [Object], o As EventArgs) Handles RadioButton156.CheckedChanged
        If RadioButton156.Checked = True Then

            Me._statusText = GetLabelText(77)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), "1", LowValues(13))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If

        End If
    End Sub

    Private Sub ApplySlot13Secondary(e As [Object], o As EventArgs) Handles RadioButton155.CheckedChanged
        If RadioButton155.Checked = True Then

            Me._statusText = GetLabelText(77)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), "0", HighValues(13))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Inv handler for slot 13: btnInv78 maps to label 77.
    ''' </summary>
    Private Sub RefreshSlot13Status(e As [Object], o As EventArgs) Handles btnInv78.Click
        Me._statusText = GetLabelText(77)
        If ideantifyInverce(_channelCodes(_currentIndex), 13) = "NC" Then

            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), "NC", HighValues(13))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), "NO", LowValues(13))

        End If

        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)


    End Sub

    ''' <summary>
    ''' Slot 14 uses label 78 and RadioButton158 and RadioButton157.
    ''' </summary>
    Private Sub ApplySlot14Primary(e As [Object], o As EventArgs) Handles RadioButton158.CheckedChanged
        If RadioButton158.Checked = True Then

            Me._statusText = GetLabelText(78)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), "1", LowValues(14))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If

        End If
    End Sub

    Private Sub ApplySlot14Secondary(e As [Object], o As EventArgs) Handles RadioButton157.CheckedChanged
        If RadioButton157.Checked = True Then

            Me._statusText = GetLabelText(78)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), "0", HighValues(14))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Inv handler for slot 14, with label 78.
    ''' </summary>
    Private Sub RefreshSlot14Status(e As [Object], o As EventArgs) Handles btnInv79.Click
        Me._statusText = GetLabelText(78)
        If ideantifyInverce(_channelCodes(_currentIndex), 14) = "NC" Then

            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), "NC", HighValues(14))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), "NO", LowValues(14))

        End If

        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)


    End Sub

    ''' <summary>
    ''' Slot 15 is the last slot that indexes the channel arrays with _currentIndex, using label 79.
    ''' </summary>
    Private Sub ApplySlot15Primary(e As [Object], o As EventArgs) Handles RadioButton160.CheckedChanged
        If RadioButton160.Checked = True Then

            Me._statusText = GetLabelText(79)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), "1", LowValues(15))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If

        End If
    End Sub

    Private Sub ApplySlot15Secondary(e As [Object], o As EventArgs) Handles RadioButton159.CheckedChanged
        If RadioButton159.Checked = True Then

            Me._statusText = GetLabelText(79)
            ReadAndWritevalueForDI_AI(_channelAddresses(_currentIndex), "0", HighValues(15))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), 0, _currentIndex)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Inv handler for slot 15: btnInv80 maps to label 79.
    ''' </summary>
    Private Sub RefreshSlot15Status(e As [Object], o As EventArgs) Handles btnInv80.Click
        Me._statusText = GetLabelText(79)
        If ideantifyInverce(_channelCodes(_currentIndex), 15) = "NC" Then

            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), "NC", HighValues(15))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(_currentIndex), "NO", LowValues(15))

        End If

        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(_currentIndex), _channelCodes(_currentIndex), _currentIndex)


    End Sub

    ''' <summary>
    ''' Slot 0 continues the label sequence at 80 but switches the channel index to CurrentSlot, so
    ''' these rows act on whatever channel CurrentSlot selects, not _currentIndex.
    ''' </summary>
    Private Sub ApplySlot0Primary(e As [Object], o As EventArgs) Handles RadioButton162.CheckedChanged
        If RadioButton162.Checked = True Then

            Me._statusText = GetLabelText(80)
            ' Index 0 into LowValues and HighValues here; the offset of 64 no longer holds, since
            ' slot 0 maps to label 80.
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), "1", LowValues(0))

            If (Me._statusText2 = "BIT") Then

                ' CurrentSlot is used for the address, the code and the position argument alike.
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub

    Private Sub ApplySlot0Secondary(e As [Object], o As EventArgs) Handles RadioButton161.CheckedChanged
        If RadioButton161.Checked = True Then

            Me._statusText = GetLabelText(80)
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), "0", HighValues(0))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Inv handler for slot 0: label 80, the channel code taken at CurrentSlot, and 0 as the slot
    ''' passed to ideantifyInverce.
    ''' </summary>
    Private Sub RefreshSlot0Status(e As [Object], o As EventArgs) Handles btnInv81.Click
        Me._statusText = GetLabelText(80)
        If ideantifyInverce(_channelCodes(CurrentSlot), 0) = "NC" Then

            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), "NC", HighValues(0))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), "NO", LowValues(0))

        End If

        ' As with the other Inv buttons, the recolor always receives the channel code.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)


    End Sub

    ''' <summary>
    ''' Slot 1 primary radio: label 81, CurrentSlot as index, writing "1" with LowValues(1).
    ''' </summary>
    Private Sub ApplySlot1Primary(e As [Object], o As EventArgs) Handles RadioButton164.CheckedChanged
        If RadioButton164.Checked = True Then

            Me._statusText = GetLabelText(81)
            ' Same CurrentSlot indexing as slot 0, with limits entry 1.
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), "1", LowValues(1))

            If (Me._statusText2 = "BIT") Then

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else

                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub

End Class
