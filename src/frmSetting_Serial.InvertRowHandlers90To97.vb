' Handles eight inversion buttons and the CheckedChanged events of sixteen radio buttons, each
' writing a per-slot low or high value to a channel and then recoloring that channel's label. For
' slot N, the low radio writes LowValues(N) in REG_STATUS_COIL_FC4 mode and the high radio writes
' HighValues(N) in REG_SET_COIL_FC4 mode, both to _channelAddresses. The inversion button for N
' asks ideantifyInverce about _channelCodes and N, then writes HighValues(N) as RES_COIL or
' LowValues(N) as REG_STATUS_COIL. Each handler that acts first stores a label text in
' _statusText, then writes, then calls ColorAnalizLableForEnOrDisOrInv. Slots 9 to 15 index the
' channel arrays by CurrentSlot, while slots 0 and 1 use ActiveIndex.
Imports System
Imports System.Convert
Imports System.IO.Ports
Imports System.Security.Cryptography
Imports Microsoft.Win32.SafeHandles
Imports System.Timers
Imports System.Data.OleDb
Imports System.Math
Partial Public Class frmSetting_Serial
    Inherits Form

    ''' <summary>
    ''' Compared with _statusText2 in every radio handler: on a match the recolor call receives the
    ''' channel code, and on any other value it receives 0.
    ''' </summary>
    Private Const ADC_IM As String = "$Lang[ADC_IM]"
    ''' <summary>
    ''' Used twice by the inversion buttons: as the value ideantifyInverce's result is tested
    ''' against, and as the mode written together with HighValues when that test matches.
    ''' </summary>
    Private Const RES_COIL As String = "$Lang[RES_COIL]"
    ''' <summary>
    ''' Mode the inversion buttons write together with LowValues when ideantifyInverce returns
    ''' anything other than RES_COIL.
    ''' </summary>
    Private Const REG_STATUS_COIL As String = "$Lang[REG_STATUS_COIL]"
    ''' <summary>
    ''' Mode written by each low radio, paired with LowValues of that radio's slot.
    ''' </summary>
    Private Const REG_STATUS_COIL_FC4 As String = "$Lang[REG_STATUS_COIL_FC4]"
    ''' <summary>
    ''' Mode written by each high radio, paired with HighValues of that radio's slot.
    ''' </summary>
    Private Const REG_SET_COIL_FC4 As String = "$Lang[REG_SET_COIL_FC4]"

#Region "DIGITAL INPUT , COIL"


    ''' <summary>
    ''' Inversion button for slot 9. The label index is the slot number plus 80, so slot 9 reads
    ''' GetLabelText(89) and slot 15 reads 95. Unlike the radios, both write calls here pass
    ''' _channelCodes as the first argument, while the recolor call still passes _channelAddresses.
    ''' </summary>
    Private Sub RefreshSerialInputSlot9(sender As Object, e As EventArgs) Handles btnInv90.Click
        _statusText = GetLabelText(89)
        ' The branch depends only on an exact string match with RES_COIL. Any other result from
        ' ideantifyInverce falls through to the low-value write.
        If (ideantifyInverce(_channelCodes(CurrentSlot), 9) = RES_COIL) Then
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), RES_COIL, HighValues(9))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), REG_STATUS_COIL, LowValues(9))
        End If
        ' Runs after either branch. Unlike the radio handlers, it passes the channel code without
        ' checking _statusText2, so the label is recolored with the code in every case.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)

    End Sub


    ''' <summary>
    ''' CheckedChanged fires both when a radio is checked and when it is unchecked. Checking
    ''' RadioButton181 therefore also raises this event as RadioButton182 clears, and the Checked
    ''' test lets only the newly selected radio write.
    ''' </summary>
    Private Sub SelectLowValueSlot10(sender As Object, e As EventArgs) Handles RadioButton182.CheckedChanged
        If RadioButton182.Checked = True Then
            _statusText = GetLabelText(90)
            ' Low radios write LowValues in REG_STATUS_COIL_FC4 mode to the channel address, not
            ' to the code that the inversion buttons use.
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), REG_STATUS_COIL_FC4, LowValues(10))
            ' _statusText2 is read here and not assigned in these handlers. Its value at click
            ' time decides whether the recolor sees the real channel code or 0.
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub


    ''' <summary>
    ''' High counterpart of slot 10. It has the same label index (90) and address target as the low
    ''' radio, but writes HighValues(10) in REG_SET_COIL_FC4 mode.
    ''' </summary>
    Private Sub SelectHighValueSlot10(sender As Object, e As EventArgs) Handles RadioButton181.CheckedChanged
        If RadioButton181.Checked = True Then
            _statusText = GetLabelText(90)
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), REG_SET_COIL_FC4, HighValues(10))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub


    ''' <summary>
    ''' Inversion button for slot 10. It passes 10 to ideantifyInverce, which must match the index
    ''' used for HighValues and LowValues so that the value tested and the value written belong to
    ''' the same slot.
    ''' </summary>
    Private Sub RefreshSerialInputSlot10(sender As Object, e As EventArgs) Handles btnInv91.Click
        _statusText = GetLabelText(90)
        If (ideantifyInverce(_channelCodes(CurrentSlot), 10) = RES_COIL) Then
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), RES_COIL, HighValues(10))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), REG_STATUS_COIL, LowValues(10))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)

    End Sub
    ''' <summary>
    ''' Low radio for slot 11. It follows the slot 10 pattern with label index 91 and LowValues(11).
    ''' </summary>
    Private Sub SelectLowValueSlot11(sender As Object, e As EventArgs) Handles RadioButton184.CheckedChanged
        If RadioButton184.Checked = True Then
            _statusText = GetLabelText(91)
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), REG_STATUS_COIL_FC4, LowValues(11))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub


    ''' <summary>
    ''' High radio for slot 11. Its write mode REG_SET_COIL_FC4 distinguishes it from its low
    ''' partner RadioButton184.
    ''' </summary>
    Private Sub SelectHighValueSlot11(sender As Object, e As EventArgs) Handles RadioButton183.CheckedChanged
        If RadioButton183.Checked = True Then
            _statusText = GetLabelText(91)
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), REG_SET_COIL_FC4, HighValues(11))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub


    ''' <summary>
    ''' Inversion button for slot 11, label index 91. The tested slot and the array index are both
    ''' 11.
    ''' </summary>
    Private Sub RefreshSerialInputSlot11(sender As Object, e As EventArgs) Handles btnInv92.Click
        _statusText = GetLabelText(91)
        If (ideantifyInverce(_channelCodes(CurrentSlot), 11) = RES_COIL) Then
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), RES_COIL, HighValues(11))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), REG_STATUS_COIL, LowValues(11))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)

    End Sub
    ''' <summary>
    ''' Low radio for slot 12, label index 92.
    ''' </summary>
    Private Sub SelectLowValueSlot12(sender As Object, e As EventArgs) Handles RadioButton186.CheckedChanged
        If RadioButton186.Checked = True Then
            _statusText = GetLabelText(92)
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), REG_STATUS_COIL_FC4, LowValues(12))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub


    ''' <summary>
    ''' High radio for slot 12. When RadioButton186 is unchecked by this selection, that handler's
    ''' Checked guard skips it, so only this high write is sent.
    ''' </summary>
    Private Sub SelectHighValueSlot12(sender As Object, e As EventArgs) Handles RadioButton185.CheckedChanged
        If RadioButton185.Checked = True Then
            _statusText = GetLabelText(92)
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), REG_SET_COIL_FC4, HighValues(12))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub


    ''' <summary>
    ''' Inversion button for slot 12, label index 92.
    ''' </summary>
    Private Sub RefreshSerialInputSlot12(sender As Object, e As EventArgs) Handles btnInv93.Click
        _statusText = GetLabelText(92)
        If (ideantifyInverce(_channelCodes(CurrentSlot), 12) = RES_COIL) Then
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), RES_COIL, HighValues(12))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), REG_STATUS_COIL, LowValues(12))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)

    End Sub
    ''' <summary>
    ''' Low radio for slot 13, label index 93.
    ''' </summary>
    Private Sub SelectLowValueSlot13(sender As Object, e As EventArgs) Handles RadioButton188.CheckedChanged
        If RadioButton188.Checked = True Then
            _statusText = GetLabelText(93)
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), REG_STATUS_COIL_FC4, LowValues(13))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub


    ''' <summary>
    ''' High radio for slot 13, label index 93.
    ''' </summary>
    Private Sub SelectHighValueSlot13(sender As Object, e As EventArgs) Handles RadioButton187.CheckedChanged
        If RadioButton187.Checked = True Then
            _statusText = GetLabelText(93)
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), REG_SET_COIL_FC4, HighValues(13))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub


    ''' <summary>
    ''' Inversion button for slot 13. It writes to _channelCodes(CurrentSlot), like the other
    ''' inversion buttons.
    ''' </summary>
    Private Sub RefreshSerialInputSlot13(sender As Object, e As EventArgs) Handles btnInv94.Click
        _statusText = GetLabelText(93)
        If (ideantifyInverce(_channelCodes(CurrentSlot), 13) = RES_COIL) Then
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), RES_COIL, HighValues(13))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), REG_STATUS_COIL, LowValues(13))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)

    End Sub
    ''' <summary>
    ''' Low radio for slot 14, label index 94.
    ''' </summary>
    Private Sub SelectLowValueSlot14(sender As Object, e As EventArgs) Handles RadioButton190.CheckedChanged
        If RadioButton190.Checked = True Then
            _statusText = GetLabelText(94)
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), REG_STATUS_COIL_FC4, LowValues(14))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub


    ''' <summary>
    ''' High radio for slot 14, label index 94.
    ''' </summary>
    Private Sub SelectHighValueSlot14(sender As Object, e As EventArgs) Handles RadioButton189.CheckedChanged
        If RadioButton189.Checked = True Then
            _statusText = GetLabelText(94)
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), REG_SET_COIL_FC4, HighValues(14))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub


    ''' <summary>
    ''' Inversion button for slot 14, label index 94.
    ''' </summary>
    Private Sub RefreshSerialInputSlot14(sender As Object, e As EventArgs) Handles btnInv95.Click
        _statusText = GetLabelText(94)
        If (ideantifyInverce(_channelCodes(CurrentSlot), 14) = RES_COIL) Then
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), RES_COIL, HighValues(14))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), REG_STATUS_COIL, LowValues(14))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)

    End Sub
    ''' <summary>
    ''' Low radio for slot 15, label index 95. This is the last slot addressed through CurrentSlot.
    ''' </summary>
    Private Sub SelectLowValueSlot15(sender As Object, e As EventArgs) Handles RadioButton192.CheckedChanged
        If RadioButton192.Checked = True Then
            _statusText = GetLabelText(95)
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), REG_STATUS_COIL_FC4, LowValues(15))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub


    ''' <summary>
    ''' High radio for slot 15, label index 95.
    ''' </summary>
    Private Sub SelectHighValueSlot15(sender As Object, e As EventArgs) Handles RadioButton191.CheckedChanged
        If RadioButton191.Checked = True Then
            _statusText = GetLabelText(95)
            ReadAndWritevalueForDI_AI(_channelAddresses(CurrentSlot), REG_SET_COIL_FC4, HighValues(15))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), 0, CurrentSlot)
            End If

        End If
    End Sub


    ''' <summary>
    ''' Inversion button for slot 15. The label numbering continues past it, so the next handler
    ''' uses 96 even though it serves slot 0.
    ''' </summary>
    Private Sub RefreshSerialInputSlot15(sender As Object, e As EventArgs) Handles btnInv96.Click
        _statusText = GetLabelText(95)
        If (ideantifyInverce(_channelCodes(CurrentSlot), 15) = RES_COIL) Then
            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), RES_COIL, HighValues(15))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(CurrentSlot), REG_STATUS_COIL, LowValues(15))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(CurrentSlot), _channelCodes(CurrentSlot), CurrentSlot)

    End Sub
    ''' <summary>
    ''' Low radio for slot 0. From here on, the channel arrays and the recolor call use ActiveIndex
    ''' instead of CurrentSlot, and the label index is slot plus 96, so slot 0 reads 96 and slot 1
    ''' reads 97.
    ''' </summary>
    Private Sub SelectLowValueSlot0(sender As Object, e As EventArgs) Handles RadioButton194.CheckedChanged
        If RadioButton194.Checked = True Then
            _statusText = GetLabelText(96)
            ' Writes LowValues(0) to the address chosen by ActiveIndex. If ActiveIndex and
            ' CurrentSlot differ, this targets a different channel than the slot 9 to 15 handlers.
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), REG_STATUS_COIL_FC4, LowValues(0))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If

        End If
    End Sub


    ''' <summary>
    ''' High radio for slot 0. It uses the same ActiveIndex addressing and the same _statusText2
    ''' rule for the recolor argument.
    ''' </summary>
    Private Sub SelectHighValueSlot0(sender As Object, e As EventArgs) Handles RadioButton193.CheckedChanged
        If RadioButton193.Checked = True Then
            _statusText = GetLabelText(96)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), REG_SET_COIL_FC4, HighValues(0))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If

        End If
    End Sub


    ''' <summary>
    ''' Inversion button for slot 0. It passes 0 to ideantifyInverce and indexes HighValues and
    ''' LowValues at 0, with every channel lookup through ActiveIndex.
    ''' </summary>
    Private Sub RefreshSerialInputSlot0(sender As Object, e As EventArgs) Handles btnInv97.Click
        _statusText = GetLabelText(96)
        If (ideantifyInverce(_channelCodes(ActiveIndex), 0) = RES_COIL) Then
            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), RES_COIL, HighValues(0))
        Else

            ReadAndWritevalueForDI_AI(_channelCodes(ActiveIndex), REG_STATUS_COIL, LowValues(0))
        End If
        ' Recolors with the code found at ActiveIndex, and passes ActiveIndex as the third
        ' argument.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)

    End Sub
    ''' <summary>
    ''' Low radio for slot 1, label index 97. It writes LowValues(1) to the ActiveIndex address.
    ''' </summary>
    Private Sub SelectLowValueSlot1(sender As Object, e As EventArgs) Handles RadioButton196.CheckedChanged
        If RadioButton196.Checked = True Then
            _statusText = GetLabelText(97)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), REG_STATUS_COIL_FC4, LowValues(1))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If

        End If
    End Sub


    ''' <summary>
    ''' High radio for slot 1 and the last handler in the region. Selecting it writes HighValues(1)
    ''' in REG_SET_COIL_FC4 mode, then recolors through ActiveIndex.
    ''' </summary>
    Private Sub SelectHighValueSlot1(sender As Object, e As EventArgs) Handles RadioButton195.CheckedChanged
        If RadioButton195.Checked = True Then
            _statusText = GetLabelText(97)
            ReadAndWritevalueForDI_AI(_channelAddresses(ActiveIndex), REG_SET_COIL_FC4, HighValues(1))
            If _statusText2 = ADC_IM Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), _channelCodes(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses(ActiveIndex), 0, ActiveIndex)
            End If

        End If
    End Sub


#End Region
End Class
