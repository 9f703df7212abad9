Imports System.IO.Ports
Imports System.threading
Imports System.Text
Imports System.Math

Partial Public Class frmSetting_Serial
    Inherits Form

#Region "InvForDiscreat"
    ''' <summary>
    ''' Channel 7 invert button. Each click asks ideantifyInverce about channel 7, writes either
    ''' HighValues(7) or LowValues(7), then recolours the label.
    ''' </summary>
    Private Sub OnInverseChannel7Changed(sender As Object, e As EventArgs) Handles btnInv40.Click
        ' The label text index is the channel number plus 32: channel 7 reads 39 and channel 15
        ' reads 47. It is assigned before the device call, so it already holds this channel's text
        ' if the write throws.
        _statusText = GetLabelText(39)
        ' The string tested here is also the one sent with the high value in the first branch. The
        ' other branch sends a different string with the low value.
        If ideantifyInverce(_channelCodes.Item(_secondChannelIndex), 7) = StringTable.GetString(1258) Then ''Invers показывает он инвертируется или нет
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(1258), HighValues(7))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(68), LowValues(7))
        End If
        ' Recolouring runs after the write on both branches. It always passes the channel code,
        ' where the mode handlers may pass 0.
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
    End Sub
#Region "MfgControl.AdvancedHMI.Drivers.EnableOrDisable."

    ''' <summary>
    ''' CheckedChanged fires both for the button being cleared and for the one being set. The
    ''' Checked test lets only the newly selected mode write, so one switch gives one device write,
    ''' not two.
    ''' </summary>
    Private Sub OnMode1Channel8Checked(sender As Object, e As EventArgs) Handles RadioButton82.CheckedChanged
        If RadioButton82.Checked Then

            _statusText = GetLabelText(40)
            ' Mode 1 always writes the channel's LowValues entry. Mode 2 writes its HighValues
            ' entry.
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12874), LowValues(8))
            ' The channel code goes to the colouring only when _statusText2 equals this string.
            ' Any other value passes 0 in its place.
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Mode 2 for channel 8. Same steps as mode 1, but it writes HighValues(8) with a different
    ''' mode string.
    ''' </summary>
    Private Sub OnMode2Channel8Checked(sender As Object, e As EventArgs) Handles RadioButton81.CheckedChanged
        If RadioButton81.Checked = True Then


            _statusText = GetLabelText(40)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12882), HighValues(8))
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Channel 8 invert button. Same steps as channel 7, with label 40 and slot 8.
    ''' </summary>
    Private Sub OnInverseChannel8Changed(sender As Object, e As EventArgs) Handles btnInv41.Click
        _statusText = GetLabelText(40)
        If ideantifyInverce(_channelCodes.Item(_secondChannelIndex), 8) = StringTable.GetString(1258) Then ''Invers показывает он инвертируется или нет
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(1258), HighValues(8))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(68), LowValues(8))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
    End Sub
#Region "MfgControl.AdvancedHMI.Drivers.EnableOrDisable."

    ''' <summary>
    ''' Mode 1 for channel 9 (label 41). Only the checked button of the pair writes LowValues(9).
    ''' </summary>
    Private Sub OnMode1Channel9Checked(sender As Object, e As EventArgs) Handles RadioButton84.CheckedChanged
        If RadioButton84.Checked = True Then

            _statusText = GetLabelText(41)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12874), LowValues(9))
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mode 2 for channel 9. Only the checked button writes HighValues(9).
    ''' </summary>
    Private Sub OnMode2Channel9Checked(sender As Object, e As EventArgs) Handles RadioButton83.CheckedChanged
        If RadioButton83.Checked = True Then

            _statusText = GetLabelText(41)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12882), HighValues(9))
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Channel 9 invert button: label 41, slot 9, then recolour with the channel code.
    ''' </summary>
    Private Sub OnInverseChannel9Changed(sender As Object, e As EventArgs) Handles btnInv42.Click
        _statusText = GetLabelText(41)
        If ideantifyInverce(_channelCodes.Item(_secondChannelIndex), 9) = StringTable.GetString(1258) Then ''Invers показывает он инвертируется или нет
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(1258), HighValues(9))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(68), LowValues(9))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
    End Sub
#Region "MfgControl.AdvancedHMI.Drivers.EnableOrDisable."

    ''' <summary>
    ''' Mode 1 for channel 10 (label 42). Writes LowValues(10) only when this button becomes
    ''' checked.
    ''' </summary>
    Private Sub OnMode1Channel10Checked(sender As Object, e As EventArgs) Handles RadioButton86.CheckedChanged
        If RadioButton86.Checked = True Then

            _statusText = GetLabelText(42)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12874), LowValues(10))
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mode 2 for channel 10. Writes HighValues(10) only when this button becomes checked.
    ''' </summary>
    Private Sub OnMode2Channel10Checked(sender As Object, e As EventArgs) Handles RadioButton85.CheckedChanged
        If RadioButton85.Checked = True Then


            _statusText = GetLabelText(42)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12882), HighValues(10))
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Channel 10 invert button: label 42, slot 10.
    ''' </summary>
    Private Sub OnInverseChannel10Changed(sender As Object, e As EventArgs) Handles btnInv43.Click
        _statusText = GetLabelText(42)
        If ideantifyInverce(_channelCodes.Item(_secondChannelIndex), 10) = StringTable.GetString(1258) Then ''Invers показывает он инвертируется или нет
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(1258), HighValues(10))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(68), LowValues(10))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
    End Sub
#Region "MfgControl.AdvancedHMI.Drivers.EnableOrDisable."

    ''' <summary>
    ''' Mode 1 for channel 11 (label 43). Writes LowValues(11) when checked.
    ''' </summary>
    Private Sub OnMode1Channel11Checked(sender As Object, e As EventArgs) Handles RadioButton88.CheckedChanged
        If RadioButton88.Checked = True Then

            _statusText = GetLabelText(43)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12874), LowValues(11))
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mode 2 for channel 11. Writes HighValues(11) when checked.
    ''' </summary>
    Private Sub OnMode2Channel11Checked(sender As Object, e As EventArgs) Handles RadioButton87.CheckedChanged
        If RadioButton87.Checked = True Then


            _statusText = GetLabelText(43)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12882), HighValues(11))
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Channel 11 invert button: label 43, slot 11.
    ''' </summary>
    Private Sub OnInverseChannel11Changed(sender As Object, e As EventArgs) Handles btnInv44.Click
        _statusText = GetLabelText(43)
        If ideantifyInverce(_channelCodes.Item(_secondChannelIndex), 11) = StringTable.GetString(1258) Then ''Invers показывает он инвертируется или нет
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(1258), HighValues(11))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(68), LowValues(11))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
    End Sub
#Region "MfgControl.AdvancedHMI.Drivers.EnableOrDisable."

    ''' <summary>
    ''' Mode 1 for channel 12 (label 44). Writes LowValues(12) when checked.
    ''' </summary>
    Private Sub OnMode1Channel12Checked(sender As Object, e As EventArgs) Handles RadioButton90.CheckedChanged
        If RadioButton90.Checked = True Then

            _statusText = GetLabelText(44)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12874), LowValues(12))
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mode 2 for channel 12. Writes HighValues(12) when checked.
    ''' </summary>
    Private Sub OnMode2Channel12Checked(sender As Object, e As EventArgs) Handles RadioButton89.CheckedChanged
        If RadioButton89.Checked = True Then


            _statusText = GetLabelText(44)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12882), HighValues(12))
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Channel 12 invert button: label 44, slot 12.
    ''' </summary>
    Private Sub OnInverseChannel12Changed(sender As Object, e As EventArgs) Handles btnInv45.Click
        _statusText = GetLabelText(44)
        If ideantifyInverce(_channelCodes.Item(_secondChannelIndex), 12) = StringTable.GetString(1258) Then ''Invers показывает он инвертируется или нет
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(1258), HighValues(12))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(68), LowValues(12))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
    End Sub
#Region "MfgControl.AdvancedHMI.Drivers.EnableOrDisable."

    ''' <summary>
    ''' Mode 1 for channel 13 (label 45). Writes LowValues(13) when checked.
    ''' </summary>
    Private Sub OnMode1Channel13Checked(sender As Object, e As EventArgs) Handles RadioButton92.CheckedChanged
        If RadioButton92.Checked = True Then

            _statusText = GetLabelText(45)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12874), LowValues(13))
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mode 2 for channel 13. Writes HighValues(13) when checked.
    ''' </summary>
    Private Sub OnMode2Channel13Checked(sender As Object, e As EventArgs) Handles RadioButton91.CheckedChanged
        If RadioButton91.Checked = True Then

            _statusText = GetLabelText(45)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12882), HighValues(13))
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Channel 13 invert button: label 45, slot 13.
    ''' </summary>
    Private Sub OnInverseChannel13Changed(sender As Object, e As EventArgs) Handles btnInv46.Click
        _statusText = GetLabelText(45)
        If ideantifyInverce(_channelCodes.Item(_secondChannelIndex), 13) = StringTable.GetString(1258) Then ''Invers показывает он инвертируется или нет
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(1258), HighValues(13))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(68), LowValues(13))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
    End Sub
#Region "MfgControl.AdvancedHMI.Drivers.EnableOrDisable."

    ''' <summary>
    ''' Mode 1 for channel 14 (label 46). Writes LowValues(14) when checked.
    ''' </summary>
    Private Sub OnMode1Channel14Checked(sender As Object, e As EventArgs) Handles RadioButton94.CheckedChanged
        If RadioButton94.Checked = True Then

            _statusText = GetLabelText(46)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12874), LowValues(14))
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mode 2 for channel 14. Writes HighValues(14) when checked.
    ''' </summary>
    Private Sub OnMode2Channel14Checked(sender As Object, e As EventArgs) Handles RadioButton93.CheckedChanged
        If RadioButton93.Checked = True Then

            _statusText = GetLabelText(46)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12882), HighValues(14))
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Channel 14 invert button: label 46, slot 14.
    ''' </summary>
    Private Sub OnInverseChannel14Changed(sender As Object, e As EventArgs) Handles btnInv47.Click
        _statusText = GetLabelText(46)
        If ideantifyInverce(_channelCodes.Item(_secondChannelIndex), 14) = StringTable.GetString(1258) Then ''Invers показывает он инвертируется или нет
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(1258), HighValues(14))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(68), LowValues(14))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
    End Sub
#Region "MfgControl.AdvancedHMI.Drivers.EnableOrDisable."

    ''' <summary>
    ''' Mode 1 for channel 15 (label 47), the highest slot read from LowValues.
    ''' </summary>
    Private Sub OnMode1Channel15Checked(sender As Object, e As EventArgs) Handles RadioButton96.CheckedChanged
        If RadioButton96.Checked = True Then

            _statusText = GetLabelText(47)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12874), LowValues(15))
            If _statusText2 = StringTable.GetString(30698) Then ''new type bit (inverce)
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mode 2 for channel 15. Reads HighValues(15), the highest slot used, which sets the minimum
    ''' array length of 16.
    ''' </summary>
    Private Sub OnMode2Channel15Checked(sender As Object, e As EventArgs) Handles RadioButton95.CheckedChanged
        If RadioButton95.Checked = True Then

            _statusText = GetLabelText(47)
            ReadAndWritevalueForDI_AI(_channelAddresses.Item(_secondChannelIndex), StringTable.GetString(12882), HighValues(15))
            ' Same rule as the other mode handlers: a matching _statusText2 passes the channel
            ' code, anything else passes 0.
            If _statusText2 = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
            Else
                ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), 0, _secondChannelIndex)
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Channel 15 invert button: label 47, slot 15. The write and the recolour use the channel
    ''' code, as in every invert handler.
    ''' </summary>
    Private Sub OnInverseChannel15Changed(sender As Object, e As EventArgs) Handles btnInv48.Click
        _statusText = GetLabelText(47)
        If ideantifyInverce(_channelCodes.Item(_secondChannelIndex), 15) = StringTable.GetString(1258) Then ''Invers показывает он инвертируется или нет
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(1258), HighValues(15))
        Else
            ReadAndWritevalueForDI_AI(_channelCodes.Item(_secondChannelIndex), StringTable.GetString(68), LowValues(15))
        End If
        ColorAnalizLableForEnOrDisOrInv(_channelAddresses.Item(_secondChannelIndex), _channelCodes.Item(_secondChannelIndex), _secondChannelIndex) '' если в конфиг файле указан чтоб он притухал, при определеном значение
    End Sub

#End Region

End Class
