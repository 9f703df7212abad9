' Writes per-item values from the radio buttons and btnInv buttons for items 6 to 22 of this
' settings form, and recolours the affected labels after each write. Every handler runs the same
' three steps in order: store the item's label text in LastReadText, call
' ReadAndWritevalueForDI_AI, then call ColorAnalizLableForEnOrDisOrInv. Items 6 to 15 address the
' entry selected by ActiveIndex and use the array slot equal to the item number. Items 16 to 22
' address the entry selected by GroupIndex and reuse slots 0 to 6 of the same _onValues and
' _defaultValues arrays. The radio handlers pick the recolour channel from _statusText after the
' write, while the btnInv handlers always pass the channel id.
Imports MfgControl.AdvancedHMI.Drivers.Base
Imports System.Data.SqlClient
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Controls
Imports MfgControl.AdvancedHMI.CustomForms
Imports MfgControl.AdvancedHMI.Utilities
Imports System.IO.Ports
Imports System.Net.Sockets

Partial Public Class frmSetting_TCPIP
    Inherits Form

    ''' <summary>
    ''' Primary handler for item 6. Every primary handler here pairs StringTable entry 12882 with
    ''' _onValues, and every alternate handler pairs entry 12874 with _defaultValues, so only the
    ''' button decides which pair is written.
    ''' </summary>
    Private Sub ApplyPrimaryValue6Selected(sender As Object, e As EventArgs) Handles RadioButton13.CheckedChanged
        ' CheckedChanged is raised when a radio button loses its check as well as when it gains
        ' one. This guard lets only the newly checked button write, so unchecking RadioButton13
        ' sends nothing.
        If RadioButton13.Checked Then
            ' LastReadText is set before the write so that it already holds item 6's label text
            ' while ReadAndWritevalueForDI_AI and the recolour call run.
            LastReadText = GetLabelText(6)
            ' The target here is the AddressList entry at ActiveIndex and the value comes from
            ' slot 6. The btnInv handlers pass the ChannelIds entry in this first position
            ' instead.
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12882), _onValues(6))
            ' _statusText is compared right after the write returns, so the value the field holds
            ' at that moment decides which recolour branch runs.
            If _statusText = StringTable.GetString(30698) Then
                ' When the status matches StringTable entry 30698, the labels are recoloured with
                ' the real channel id of the active entry.
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ' Otherwise 0 goes in place of the channel id, while the address and index
                ' arguments stay the same as in the matching branch.
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles btnInv7 for item 6. The btnInv buttons are numbered one above the item they serve,
    ''' so btnInv7 maps to item 6 and btnInv17 to item 16. The handler writes a value before it
    ''' recolours, not only labels.
    ''' </summary>
    Private Sub RefreshLabelsForValue6(sender As Object, e As EventArgs) Handles btnInv7.Click
        LastReadText = GetLabelText(6)
        ' ideantifyInverce is asked about position 6 of the active channel id. Its string result
        ' is compared with StringTable entry 1258 to choose between the two writes below.
        If ideantifyInverce(ChannelIds(ActiveIndex), 6) = StringTable.GetString(1258) Then
            ' On a match, entry 1258 itself is passed on together with _onValues(6).
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(1258), _onValues(6))
        Else
            ' On any other result, including a result that is not entry 1258 for any reason, entry
            ' 68 is passed with _defaultValues(6).
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(68), _defaultValues(6))
        End If
        ' The recolour runs after either branch. It does not check _statusText, so it always
        ' passes the channel id rather than 0.
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub

    ''' <summary>
    ''' Alternate handler for item 7. The primary button for item N is RadioButton(2N+1) and the
    ''' alternate is RadioButton(2N+2), so item 7 gives RadioButton15 and RadioButton16.
    ''' </summary>
    Private Sub ApplyAlternateValue7Selected(sender As Object, e As EventArgs) Handles RadioButton16.CheckedChanged
        If RadioButton16.Checked Then
            LastReadText = GetLabelText(7)
            ' This alternate write sends entry 12874 with _defaultValues(7) to the AddressList
            ' entry at ActiveIndex.
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12874), _defaultValues(7))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as item 6's primary handler with slot 7: checking RadioButton15 reads
    ''' GetLabelText(7), then writes entry 12882 with _onValues(7).
    ''' </summary>
    Private Sub ApplyPrimaryValue7Selected(sender As Object, e As EventArgs) Handles RadioButton15.CheckedChanged
        If RadioButton15.Checked Then
            LastReadText = GetLabelText(7)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12882), _onValues(7))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' btnInv8 serves item 7. ideantifyInverce checks position 7 of ChannelIds(ActiveIndex), and
    ''' its result selects _onValues(7) or _defaultValues(7).
    ''' </summary>
    Private Sub RefreshLabelsForValue7(sender As Object, e As EventArgs) Handles btnInv8.Click
        LastReadText = GetLabelText(7)
        If ideantifyInverce(ChannelIds(ActiveIndex), 7) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(1258), _onValues(7))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(68), _defaultValues(7))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub

    ''' <summary>
    ''' Alternate handler for item 8: 2 × 8 + 2 = 18.
    ''' </summary>
    Private Sub ApplyAlternateValue8Selected(sender As Object, e As EventArgs) Handles RadioButton18.CheckedChanged
        If RadioButton18.Checked Then
            LastReadText = GetLabelText(8)
            ' Slot 8 of _defaultValues is written to the entry picked by ActiveIndex at the moment
            ' of the click.
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12874), _defaultValues(8))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Primary handler for item 8: 2 × 8 + 1 = 17.
    ''' </summary>
    Private Sub ApplyPrimaryValue8Selected(sender As Object, e As EventArgs) Handles RadioButton17.CheckedChanged
        If RadioButton17.Checked Then
            LastReadText = GetLabelText(8)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12882), _onValues(8))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' btnInv9 maps to item 8. The position passed to ideantifyInverce, the value slot and the
    ''' label index are all 8 here.
    ''' </summary>
    Private Sub RefreshLabelsForValue8(sender As Object, e As EventArgs) Handles btnInv9.Click
        LastReadText = GetLabelText(8)
        If ideantifyInverce(ChannelIds(ActiveIndex), 8) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(1258), _onValues(8))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(68), _defaultValues(8))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub

    ''' <summary>
    ''' Alternate handler for item 9. All writes for items 6 to 15 go to the ActiveIndex entry, so
    ''' changing ActiveIndex between two clicks sends the second write to a different entry.
    ''' </summary>
    Private Sub ApplyAlternateValue9Selected(sender As Object, e As EventArgs) Handles RadioButton20.CheckedChanged
        If RadioButton20.Checked Then
            LastReadText = GetLabelText(9)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12874), _defaultValues(9))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Primary handler for item 9. Checking RadioButton19 writes _onValues(9) with entry 12882.
    ''' </summary>
    Private Sub ApplyPrimaryValue9Selected(sender As Object, e As EventArgs) Handles RadioButton19.CheckedChanged
        If RadioButton19.Checked Then
            LastReadText = GetLabelText(9)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12882), _onValues(9))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' btnInv10 handles item 9. The branch result only changes which string and array are passed;
    ''' the recolour after the branch always runs.
    ''' </summary>
    Private Sub RefreshLabelsForValue9(sender As Object, e As EventArgs) Handles btnInv10.Click
        LastReadText = GetLabelText(9)
        If ideantifyInverce(ChannelIds(ActiveIndex), 9) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(1258), _onValues(9))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(68), _defaultValues(9))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub

    ''' <summary>
    ''' Alternate handler for item 10 on RadioButton22, writing _defaultValues(10) with entry 12874.
    ''' </summary>
    Private Sub ApplyAlternateValue10Selected(sender As Object, e As EventArgs) Handles RadioButton22.CheckedChanged
        If RadioButton22.Checked Then
            LastReadText = GetLabelText(10)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12874), _defaultValues(10))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Primary handler for item 10 on RadioButton21, writing _onValues(10).
    ''' </summary>
    Private Sub ApplyPrimaryValue10Selected(sender As Object, e As EventArgs) Handles RadioButton21.CheckedChanged
        If RadioButton21.Checked Then
            LastReadText = GetLabelText(10)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12882), _onValues(10))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' btnInv11 handles item 10, checking position 10 of ChannelIds(ActiveIndex).
    ''' </summary>
    Private Sub RefreshLabelsForValue10(sender As Object, e As EventArgs) Handles btnInv11.Click
        LastReadText = GetLabelText(10)
        If ideantifyInverce(ChannelIds(ActiveIndex), 10) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(1258), _onValues(10))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(68), _defaultValues(10))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub

    ''' <summary>
    ''' Alternate handler for item 11 on RadioButton24. The recolour takes the channel id or 0,
    ''' depending on _statusText after the write.
    ''' </summary>
    Private Sub ApplyAlternateValue11Selected(sender As Object, e As EventArgs) Handles RadioButton24.CheckedChanged
        If RadioButton24.Checked Then
            LastReadText = GetLabelText(11)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12874), _defaultValues(11))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Primary handler for item 11 on RadioButton23, writing _onValues(11).
    ''' </summary>
    Private Sub ApplyPrimaryValue11Selected(sender As Object, e As EventArgs) Handles RadioButton23.CheckedChanged
        If RadioButton23.Checked Then
            LastReadText = GetLabelText(11)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12882), _onValues(11))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' btnInv12 handles item 11, writing either entry 1258 with _onValues(11) or entry 68 with
    ''' _defaultValues(11).
    ''' </summary>
    Private Sub RefreshLabelsForValue11(sender As Object, e As EventArgs) Handles btnInv12.Click
        LastReadText = GetLabelText(11)
        If ideantifyInverce(ChannelIds(ActiveIndex), 11) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(1258), _onValues(11))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(68), _defaultValues(11))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub

    ''' <summary>
    ''' Alternate handler for item 12 on RadioButton26 (2 × 12 + 2).
    ''' </summary>
    Private Sub ApplyAlternateValue12Selected(sender As Object, e As EventArgs) Handles RadioButton26.CheckedChanged
        If RadioButton26.Checked Then
            LastReadText = GetLabelText(12)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12874), _defaultValues(12))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Primary handler for item 12 on RadioButton25 (2 × 12 + 1).
    ''' </summary>
    Private Sub ApplyPrimaryValue12Selected(sender As Object, e As EventArgs) Handles RadioButton25.CheckedChanged
        If RadioButton25.Checked Then
            LastReadText = GetLabelText(12)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12882), _onValues(12))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' btnInv13 handles item 12, checking position 12 of the active channel id.
    ''' </summary>
    Private Sub RefreshLabelsForValue12(sender As Object, e As EventArgs) Handles btnInv13.Click
        LastReadText = GetLabelText(12)
        If ideantifyInverce(ChannelIds(ActiveIndex), 12) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(1258), _onValues(12))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(68), _defaultValues(12))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub

    ''' <summary>
    ''' Alternate handler for item 13 on RadioButton28, writing _defaultValues(13).
    ''' </summary>
    Private Sub ApplyAlternateValue13Selected(sender As Object, e As EventArgs) Handles RadioButton28.CheckedChanged
        If RadioButton28.Checked Then
            LastReadText = GetLabelText(13)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12874), _defaultValues(13))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Primary handler for item 13 on RadioButton27, writing _onValues(13).
    ''' </summary>
    Private Sub ApplyPrimaryValue13Selected(sender As Object, e As EventArgs) Handles RadioButton27.CheckedChanged
        If RadioButton27.Checked Then
            LastReadText = GetLabelText(13)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12882), _onValues(13))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' btnInv14 handles item 13. LastReadText is set before ideantifyInverce runs, as in the other
    ''' handlers.
    ''' </summary>
    Private Sub RefreshLabelsForValue13(sender As Object, e As EventArgs) Handles btnInv14.Click
        LastReadText = GetLabelText(13)
        If ideantifyInverce(ChannelIds(ActiveIndex), 13) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(1258), _onValues(13))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(68), _defaultValues(13))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub

    ''' <summary>
    ''' Alternate handler for item 14 on RadioButton30, still addressed through ActiveIndex.
    ''' </summary>
    Private Sub ApplyAlternateValue14Selected(sender As Object, e As EventArgs) Handles RadioButton30.CheckedChanged
        If RadioButton30.Checked Then
            LastReadText = GetLabelText(14)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12874), _defaultValues(14))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Primary handler for item 14 on RadioButton29, writing _onValues(14).
    ''' </summary>
    Private Sub ApplyPrimaryValue14Selected(sender As Object, e As EventArgs) Handles RadioButton29.CheckedChanged
        If RadioButton29.Checked Then
            LastReadText = GetLabelText(14)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12882), _onValues(14))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Items 14 to 22 (row 0 bits 14 and 15 on ActiveIndex, row 1 bits 0 to 6 on GroupIndex), in
    ''' the form of the handlers above; the label index is the item number.
    ''' </summary>
    Private Sub RefreshLabelsForValue14(sender As Object, e As EventArgs) Handles btnInv15.Click
        LastReadText = GetLabelText(14)
        ' Both the ideantifyInverce query and the value arrays use slot 14 here, so each array
        ' needs at least 15 entries for this handler to run.
        If ideantifyInverce(ChannelIds(ActiveIndex), 14) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(1258), _onValues(14))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(68), _defaultValues(14))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub
    ''' <summary>
    ''' btnInv16 handles item 15. This is the last btnInv handler that uses ActiveIndex.
    ''' </summary>
    Private Sub RefreshLabelsForValue15(sender As Object, e As EventArgs) Handles btnInv16.Click
        LastReadText = GetLabelText(15)
        If ideantifyInverce(ChannelIds(ActiveIndex), 15) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(1258), _onValues(15))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(ActiveIndex), StringTable.GetString(68), _defaultValues(15))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
    End Sub
    ''' <summary>
    ''' Alternate handler for item 15 on RadioButton32 (2 × 15 + 2).
    ''' </summary>
    Private Sub ApplyAlternateValue15Selected(sender As Object, e As EventArgs) Handles RadioButton32.CheckedChanged
        If RadioButton32.Checked Then
            LastReadText = GetLabelText(15)
            ' Slot 15 is the highest slot read in these handlers, here and in the item 15 primary
            ' and btnInv calls. Both value arrays therefore need at least 16 entries, or indexing
            ' throws IndexOutOfRangeException.
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12874), _defaultValues(15))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Primary handler for item 15 on RadioButton31, writing _onValues(15).
    ''' </summary>
    Private Sub ApplyPrimaryValue15Selected(sender As Object, e As EventArgs) Handles RadioButton31.CheckedChanged
        If RadioButton31.Checked Then
            LastReadText = GetLabelText(15)
            ReadAndWritevalueForDI_AI(AddressList(ActiveIndex), StringTable.GetString(12882), _onValues(15))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), ChannelIds(ActiveIndex), ActiveIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(ActiveIndex), 0, ActiveIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' btnInv17 handles item 16. From here on the slot is the item number minus 16, so item 16 uses
    ''' position 0 and slot 0, while GetLabelText still receives 16.
    ''' </summary>
    Private Sub RefreshLabelsForValue16(sender As Object, e As EventArgs) Handles btnInv17.Click
        LastReadText = GetLabelText(16)
        ' Position 0 is checked on the channel id at GroupIndex, not ActiveIndex. If both indexes
        ' hold the same value, these writes land on the same entry as the ActiveIndex handlers.
        If ideantifyInverce(ChannelIds(GroupIndex), 0) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(1258), _onValues(0))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(68), _defaultValues(0))
        End If
        ' The address, channel id and index arguments all come from GroupIndex here, so the
        ' recolour targets the GroupIndex entry.
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub
    ''' <summary>
    ''' Alternate handler for item 16 on RadioButton34, writing _defaultValues(0) to
    ''' AddressList(GroupIndex).
    ''' </summary>
    Private Sub ApplyAlternateValue16Selected(sender As Object, e As EventArgs) Handles RadioButton34.CheckedChanged
        If RadioButton34.Checked Then
            LastReadText = GetLabelText(16)
            ' Slot 0 gets its value from the same _defaultValues array that items 6 to 15 use.
            ' Only the index variable separates the two groups of entries.
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(0))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Primary handler for item 16 on RadioButton33, writing _onValues(0).
    ''' </summary>
    Private Sub ApplyPrimaryValue16Selected(sender As Object, e As EventArgs) Handles RadioButton33.CheckedChanged
        If RadioButton33.Checked Then
            LastReadText = GetLabelText(16)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(0))
            ' The status test works as it does for the ActiveIndex items, but the fallback branch
            ' below passes 0 with GroupIndex.
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' btnInv18 handles item 17: 17 − 16 = 1, so position 1 and slot 1 are used.
    ''' </summary>
    Private Sub RefreshLabelsForValue17(sender As Object, e As EventArgs) Handles btnInv18.Click
        LastReadText = GetLabelText(17)
        If ideantifyInverce(ChannelIds(GroupIndex), 1) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(1258), _onValues(1))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(68), _defaultValues(1))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub
    ''' <summary>
    ''' Alternate handler for item 17 on RadioButton36, writing _defaultValues(1).
    ''' </summary>
    Private Sub ApplyAlternateValue17Selected(sender As Object, e As EventArgs) Handles RadioButton36.CheckedChanged
        If RadioButton36.Checked Then
            LastReadText = GetLabelText(17)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(1))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Primary handler for item 17 on RadioButton35, writing _onValues(1).
    ''' </summary>
    Private Sub ApplyPrimaryValue17Selected(sender As Object, e As EventArgs) Handles RadioButton35.CheckedChanged
        If RadioButton35.Checked Then
            LastReadText = GetLabelText(17)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(1))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' btnInv19 handles item 18: 18 − 16 = 2, so position 2 of ChannelIds(GroupIndex) and slot 2
    ''' are used.
    ''' </summary>
    Private Sub RefreshLabelsForValue18(sender As Object, e As EventArgs) Handles btnInv19.Click
        LastReadText = GetLabelText(18)
        If ideantifyInverce(ChannelIds(GroupIndex), 2) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(1258), _onValues(2))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(68), _defaultValues(2))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub
    ''' <summary>
    ''' Alternate handler for item 18 on RadioButton38, writing _defaultValues(2) to
    ''' AddressList(GroupIndex).
    ''' </summary>
    Private Sub ApplyAlternateValue18Selected(sender As Object, e As EventArgs) Handles RadioButton38.CheckedChanged
        If RadioButton38.Checked Then
            LastReadText = GetLabelText(18)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(2))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Primary handler for item 18 on RadioButton37, writing _onValues(2).
    ''' </summary>
    Private Sub ApplyPrimaryValue18Selected(sender As Object, e As EventArgs) Handles RadioButton37.CheckedChanged
        If RadioButton37.Checked Then
            LastReadText = GetLabelText(18)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(2))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' btnInv20 handles item 19: position and slot 3.
    ''' </summary>
    Private Sub RefreshLabelsForValue19(sender As Object, e As EventArgs) Handles btnInv20.Click
        LastReadText = GetLabelText(19)
        If ideantifyInverce(ChannelIds(GroupIndex), 3) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(1258), _onValues(3))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(68), _defaultValues(3))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub
    ''' <summary>
    ''' Alternate handler for item 19 on RadioButton40, writing _defaultValues(3).
    ''' </summary>
    Private Sub ApplyAlternateValue19Selected(sender As Object, e As EventArgs) Handles RadioButton40.CheckedChanged
        If RadioButton40.Checked Then
            LastReadText = GetLabelText(19)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(3))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Primary handler for item 19 on RadioButton39, writing _onValues(3).
    ''' </summary>
    Private Sub ApplyPrimaryValue19Selected(sender As Object, e As EventArgs) Handles RadioButton39.CheckedChanged
        If RadioButton39.Checked Then
            LastReadText = GetLabelText(19)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(3))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' btnInv21 handles item 20: position and slot 4 on the GroupIndex entry.
    ''' </summary>
    Private Sub RefreshLabelsForValue20(sender As Object, e As EventArgs) Handles btnInv21.Click
        LastReadText = GetLabelText(20)
        If ideantifyInverce(ChannelIds(GroupIndex), 4) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(1258), _onValues(4))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(68), _defaultValues(4))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub
    ''' <summary>
    ''' Alternate handler for item 20 on RadioButton42, writing _defaultValues(4).
    ''' </summary>
    Private Sub ApplyAlternateValue20Selected(sender As Object, e As EventArgs) Handles RadioButton42.CheckedChanged
        If RadioButton42.Checked Then
            LastReadText = GetLabelText(20)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(4))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Primary handler for item 20 on RadioButton41, writing _onValues(4).
    ''' </summary>
    Private Sub ApplyPrimaryValue20Selected(sender As Object, e As EventArgs) Handles RadioButton41.CheckedChanged
        If RadioButton41.Checked Then
            LastReadText = GetLabelText(20)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(4))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' btnInv22 handles item 21: position and slot 5, with label index 21.
    ''' </summary>
    Private Sub RefreshLabelsForValue21(sender As Object, e As EventArgs) Handles btnInv22.Click
        LastReadText = GetLabelText(21)
        If ideantifyInverce(ChannelIds(GroupIndex), 5) = StringTable.GetString(1258) Then
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(1258), _onValues(5))
        Else
            ReadAndWritevalueForDI_AI(ChannelIds(GroupIndex), StringTable.GetString(68), _defaultValues(5))
        End If
        ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
    End Sub
    ''' <summary>
    ''' Alternate handler for item 21 on RadioButton44, writing _defaultValues(5).
    ''' </summary>
    Private Sub ApplyAlternateValue21Selected(sender As Object, e As EventArgs) Handles RadioButton44.CheckedChanged
        If RadioButton44.Checked Then
            LastReadText = GetLabelText(21)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(5))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Primary handler for item 21 on RadioButton43, writing _onValues(5).
    ''' </summary>
    Private Sub ApplyPrimaryValue21Selected(sender As Object, e As EventArgs) Handles RadioButton43.CheckedChanged
        If RadioButton43.Checked Then
            LastReadText = GetLabelText(21)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(5))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Alternate handler for item 22 on RadioButton46 (2 × 22 + 2), writing _defaultValues(6).
    ''' </summary>
    Private Sub ApplyAlternateValue22Selected(sender As Object, e As EventArgs) Handles RadioButton46.CheckedChanged
        If RadioButton46.Checked Then
            LastReadText = GetLabelText(22)
            ' Slot 6 is also read by item 6's handlers, so changing _defaultValues(6) changes what
            ' both items write, though to the entries picked by different indexes.
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12874), _defaultValues(6))
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Primary handler for item 22 on RadioButton45 (2 × 22 + 1). It reads _onValues(6), the same
    ''' slot item 6's primary handler writes through ActiveIndex.
    ''' </summary>
    Private Sub ApplyPrimaryValue22Selected(sender As Object, e As EventArgs) Handles RadioButton45.CheckedChanged
        If RadioButton45.Checked Then
            LastReadText = GetLabelText(22)
            ReadAndWritevalueForDI_AI(AddressList(GroupIndex), StringTable.GetString(12882), _onValues(6))
            ' As in every radio handler here, a status other than entry 30698 makes the recolour
            ' below pass 0 with the GroupIndex address and index.
            If _statusText = StringTable.GetString(30698) Then
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), ChannelIds(GroupIndex), GroupIndex)
            Else
                ColorAnalizLableForEnOrDisOrInv(AddressList(GroupIndex), 0, GroupIndex)
            End If
        End If
    End Sub

End Class
