' Maps the names of SR300 picture-box controls to PLC device address strings, records the chosen
' address on the form and starts a read of it; a separate handler blanks the value display when
' the SR400 picture box is clicked. SelectPlCAddressForSR300 takes a control name, finds it in a
' fixed Select Case table, writes the matching address to the shared field _pendingAddress and
' then passes that same field to ReadFromRTU. The field is written before the call, so the
' requested address stays recorded on the form after ReadFromRTU returns. picboxSR400DG_Click
' changes only the three display labels; it neither sets _pendingAddress nor starts a read.
Partial Public Class frmSetting_Serial
    Inherits Form

#Region "Customer Group Functions"

    '===============================================================================
    '   Customer Group Function
    '===============================================================================

#Region "SR300"
    ''' <summary>
    ''' Looks up name by whole-string match against the case labels. Each match writes one address
    ''' to _pendingAddress and then calls ReadFromRTU once with it. The address is copied as written
    ''' in the case and is not computed from the name, so each new control needs its own case and
    ''' assignment here. The parameter is declared ByRef, but the method never assigns it, so the
    ''' caller's variable comes back unchanged.
    ''' </summary>
    Public Sub SelectPlCAddressForSR300(ByRef name As String)
        ' A name with no matching label, including Nothing, which compares as an empty string and
        ' so matches none of these non-empty labels, goes to Case Else: nothing is written and no
        ' read is made.
        Select Case name
            ' B-device names end in a three-character suffix, and the address pads that suffix
            ' with zeros to six characters after the B. For example, picboxSR300_PLC_B100 gives B
            ' followed by 000100.
            Case "picboxSR300_PLC_B100"
                ' The field is assigned first and then the field itself is passed, not a second
                ' literal, so the stored address and the address sent to ReadFromRTU are always
                ' the same string.
                _pendingAddress = "B000100"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B101"
                _pendingAddress = "B000101"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B102"
                _pendingAddress = "B000102"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B103"
                _pendingAddress = "B000103"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B104"
                _pendingAddress = "B000104"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B105"
                _pendingAddress = "B000105"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B107"
                _pendingAddress = "B000107"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B108"
                _pendingAddress = "B000108"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B109"
                _pendingAddress = "B000109"
                ReadFromRTU(_pendingAddress)
            ' After B109 the suffixes go on with the letters A to F, which are kept exactly as
            ' written. B10A gives B00010A, and the padding width stays the same because the suffix
            ' is still three characters.
            Case "picboxSR300_PLC_B10A"
                _pendingAddress = "B00010A"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B10B"
                _pendingAddress = "B00010B"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B10C"
                _pendingAddress = "B00010C"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B10D"
                _pendingAddress = "B00010D"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B10E"
                _pendingAddress = "B00010E"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B10F"
                _pendingAddress = "B00010F"
                ReadFromRTU(_pendingAddress)

            ' From here the B cases come in groups: B110 and B111, then B121 to B127, then B130 to
            ' B137. A name between the groups, such as picboxSR300_PLC_B115, matches nothing and
            ' falls to Case Else.
            Case "picboxSR300_PLC_B110"
                _pendingAddress = "B000110"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B111"
                _pendingAddress = "B000111"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B121"
                _pendingAddress = "B000121"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B122"
                _pendingAddress = "B000122"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B123"
                _pendingAddress = "B000123"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B124"
                _pendingAddress = "B000124"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B125"
                _pendingAddress = "B000125"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B126"
                _pendingAddress = "B000126"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B127"
                _pendingAddress = "B000127"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B130"
                _pendingAddress = "B000130"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B131"
                _pendingAddress = "B000131"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B132"
                _pendingAddress = "B000132"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B133"
                _pendingAddress = "B000133"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B134"
                _pendingAddress = "B000134"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B135"
                _pendingAddress = "B000135"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B136"
                _pendingAddress = "B000136"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B137"
                _pendingAddress = "B000137"
                ReadFromRTU(_pendingAddress)

            ' The B140 to B147 and B150 to B157 groups, like B130 to B137, use only the digits 0
            ' to 7 in the last place. The B10x and B16x runs also go through 8, 9 and A to F.
            Case "picboxSR300_PLC_B140"
                _pendingAddress = "B000140"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B141"
                _pendingAddress = "B000141"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B142"
                _pendingAddress = "B000142"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B143"
                _pendingAddress = "B000143"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B144"
                _pendingAddress = "B000144"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B145"
                _pendingAddress = "B000145"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B146"
                _pendingAddress = "B000146"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B147"
                _pendingAddress = "B000147"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B150"
                _pendingAddress = "B000150"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B151"
                _pendingAddress = "B000151"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B152"
                _pendingAddress = "B000152"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B153"
                _pendingAddress = "B000153"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B154"
                _pendingAddress = "B000154"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B155"
                _pendingAddress = "B000155"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B156"
                _pendingAddress = "B000156"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B157"
                _pendingAddress = "B000157"
                ReadFromRTU(_pendingAddress)

            ' The B160 to B16F cases use the same set of last characters as the B100 to B10F block
            ' above, letters A to F included, and the same six-character padding, so B16A gives
            ' B00016A.
            Case "picboxSR300_PLC_B160"
                _pendingAddress = "B000160"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B161"
                _pendingAddress = "B000161"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B162"
                _pendingAddress = "B000162"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B163"
                _pendingAddress = "B000163"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B164"
                _pendingAddress = "B000164"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B165"
                _pendingAddress = "B000165"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B167"
                _pendingAddress = "B000167"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B168"
                _pendingAddress = "B000168"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B169"
                _pendingAddress = "B000169"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B16A"
                _pendingAddress = "B00016A"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B16B"
                _pendingAddress = "B00016B"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B16C"
                _pendingAddress = "B00016C"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B16D"
                _pendingAddress = "B00016D"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B16E"
                _pendingAddress = "B00016E"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B16F"
                _pendingAddress = "B00016F"
                ReadFromRTU(_pendingAddress)

            ' B170 and B171 are the last cases in the B1xx range. The next group starts at B2F0.
            Case "picboxSR300_PLC_B170"
                _pendingAddress = "B000170"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B171"
                _pendingAddress = "B000171"
                ReadFromRTU(_pendingAddress)

            ' B2F0 to B2FF is a run of sixteen consecutive suffixes, 0 through F. The padding rule
            ' still holds: the suffix 2F0 becomes 0002F0, giving B0002F0.
            Case "picboxSR300_PLC_B2F0"
                _pendingAddress = "B0002F0"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2F1"
                _pendingAddress = "B0002F1"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2F2"
                _pendingAddress = "B0002F2"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2F3"
                _pendingAddress = "B0002F3"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2F4"
                _pendingAddress = "B0002F4"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2F5"
                _pendingAddress = "B0002F5"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2F6"
                _pendingAddress = "B0002F6"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2F7"
                _pendingAddress = "B0002F7"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2F8"
                _pendingAddress = "B0002F8"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2F9"
                _pendingAddress = "B0002F9"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2FA"
                _pendingAddress = "B0002FA"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2FB"
                _pendingAddress = "B0002FB"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2FC"
                _pendingAddress = "B0002FC"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2FD"
                _pendingAddress = "B0002FD"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2FE"
                _pendingAddress = "B0002FE"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B2FF"
                _pendingAddress = "B0002FF"
                ReadFromRTU(_pendingAddress)


            ' M-device addresses use five characters after the M, not six. picboxSR300_PLC_M64
            ' gives M followed by 00064. The padding width depends on the device letter, so new M
            ' cases must use five characters while new B cases use six.
            Case "picboxSR300_PLC_M64"
                _pendingAddress = "M00064"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M65"
                _pendingAddress = "M00065"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M66"
                _pendingAddress = "M00066"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M67"
                _pendingAddress = "M00067"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M68"
                _pendingAddress = "M00068"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M69"
                _pendingAddress = "M00069"
                ReadFromRTU(_pendingAddress)
            ' M6A to M6F follow M69 using letters. The run then continues without a gap through
            ' M70 to M7F, making 28 cases from M64 up to M7F.
            Case "picboxSR300_PLC_M6A"
                _pendingAddress = "M0006A"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M6B"
                _pendingAddress = "M0006B"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M6C"
                _pendingAddress = "M0006C"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M6D"
                _pendingAddress = "M0006D"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M6E"
                _pendingAddress = "M0006E"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M6F"
                _pendingAddress = "M0006F"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M70"
                _pendingAddress = "M00070"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M71"
                _pendingAddress = "M00071"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M72"
                _pendingAddress = "M00072"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M73"
                _pendingAddress = "M00073"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M74"
                _pendingAddress = "M00074"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M75"
                _pendingAddress = "M00075"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M76"
                _pendingAddress = "M00076"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M77"
                _pendingAddress = "M00077"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M78"
                _pendingAddress = "M00078"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M79"
                _pendingAddress = "M00079"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M7A"
                _pendingAddress = "M0007A"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M7B"
                _pendingAddress = "M0007B"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M7C"
                _pendingAddress = "M0007C"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M7D"
                _pendingAddress = "M0007D"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M7E"
                _pendingAddress = "M0007E"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M7F"
                _pendingAddress = "M0007F"
                ReadFromRTU(_pendingAddress)
            ' M88, M100 and M105 stand apart from the M64 to M7F run. M100 has a three-character
            ' suffix, so it gets two leading zeros and becomes M00100, while the two-character M88
            ' gets three and becomes M00088.
            Case "picboxSR300_PLC_M88"
                _pendingAddress = "M00088"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M100"
                _pendingAddress = "M00100"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_M105"
                _pendingAddress = "M00105"
                ReadFromRTU(_pendingAddress)

            ' Y addresses use the same five-character width as M addresses, so Y100 gives Y00100
            ' and Y101 gives Y00101.
            Case "picboxSR300_PLC_Y100"
                _pendingAddress = "Y00100"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_Y101"
                _pendingAddress = "Y00101"
                ReadFromRTU(_pendingAddress)


            ' Names ending in L and H come in pairs. The L control reads the address in its name,
            ' and the H control reads the next address. For D5908 that is D05908 for L and D05909
            ' for H; the added zero pads 5908 to five characters.
            Case "picboxSR300_PLC_D5908L"
                _pendingAddress = "D05908"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D5908H"
                _pendingAddress = "D05909"
                ReadFromRTU(_pendingAddress)


            ' D14321 already has five characters, so no zero is added. Its H partner reads the
            ' next address, D14322.
            Case "picboxSR300_PLC_D14321L"
                _pendingAddress = "D14321"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D14321H"
                _pendingAddress = "D14322"
                ReadFromRTU(_pendingAddress)

            ' The following pair starts two addresses on, at D14323 and D14324, and the D14325
            ' pair after it reads D14325 and D14326. These three pairs cover six consecutive
            ' addresses without sharing any.
            Case "picboxSR300_PLC_D14323L"
                _pendingAddress = "D14323"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D14323H"
                _pendingAddress = "D14324"
                ReadFromRTU(_pendingAddress)

            Case "picboxSR300_PLC_D14325L"
                _pendingAddress = "D14325"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D14325H"
                _pendingAddress = "D14326"
                ReadFromRTU(_pendingAddress)

            ' D14329 gets the same L/H treatment, with the L control reading D14329 itself.
            Case "picboxSR300_PLC_D14329L"
                _pendingAddress = "D14329"
                ReadFromRTU(_pendingAddress)
            ' The address after D14329 is written D1432A, not D14330. The last character counts
            ' past 9 to A, in the same way as the letter suffixes in the B and M tables.
            Case "picboxSR300_PLC_D14329H"
                _pendingAddress = "D1432A"
                ReadFromRTU(_pendingAddress)

            ' D1432B follows the same L/H pattern: D1432B for the L control and D1432C for the H
            ' control.
            Case "picboxSR300_PLC_D1432BL"
                _pendingAddress = "D1432B"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D1432BH"
                _pendingAddress = "D1432C"
                ReadFromRTU(_pendingAddress)

            Case "picboxSR300_PLC_D1432CL"
                _pendingAddress = "D1432C"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D1432CH"
                _pendingAddress = "D1432D"
                ReadFromRTU(_pendingAddress)

            ' D1437B through D1438B are single addresses with no L/H split, seventeen cases in a
            ' row. After D1437F the next case is D14380, where the last character rolls over from
            ' F to 0 and the one before it moves from 7 to 8.
            Case "picboxSR300_PLC_D1437B"
                _pendingAddress = "D1437B"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D1437C"
                _pendingAddress = "D1437C"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D1437D"
                _pendingAddress = "D1437D"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D1437E"
                _pendingAddress = "D1437E"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D1437F"
                _pendingAddress = "D1437F"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D14380"
                _pendingAddress = "D14380"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D14381"
                _pendingAddress = "D14381"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D14382"
                _pendingAddress = "D14382"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D14383"
                _pendingAddress = "D14383"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D14384"
                _pendingAddress = "D14384"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D14385"
                _pendingAddress = "D14385"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D14386"
                _pendingAddress = "D14386"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D14387"
                _pendingAddress = "D14387"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D14388"
                _pendingAddress = "D14388"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D14389"
                _pendingAddress = "D14389"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D1438A"
                _pendingAddress = "D1438A"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_D1438B"
                _pendingAddress = "D1438B"
                ReadFromRTU(_pendingAddress)


            ' D7674 is padded to D07674 with one zero, the same five-character rule as D5908.
            Case "picboxSR300_PLC_D7674"
                _pendingAddress = "D07674"
                ReadFromRTU(_pendingAddress)


            ' B200, B310, B311, B330 and B331 use the six-character B padding again, so B310 gives
            ' B000310 and B200 gives B000200.
            Case "picboxSR300_PLC_B200"
                _pendingAddress = "B000200"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B310"
                _pendingAddress = "B000310"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B311"
                _pendingAddress = "B000311"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B330"
                _pendingAddress = "B000330"
                ReadFromRTU(_pendingAddress)
            Case "picboxSR300_PLC_B331"
                _pendingAddress = "B000331"
                ReadFromRTU(_pendingAddress)

            ' Exit Sub leaves _pendingAddress holding the address from the last recognised name,
            ' or its earlier value if none has matched yet, and makes no read.
            Case Else
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' Blanks the state, value and text labels so that no earlier result stays on screen. It does
    ''' not touch _pendingAddress and does not call ReadFromRTU, so the last requested address stays
    ''' recorded and no new read begins.
    ''' </summary>
    Private Sub picboxSR400DG_Click(sender As Object, e As EventArgs) Handles picboxSR400DG.Click
        ' The three labels are independent, so the order in which they are cleared does not change
        ' the result.
        lblLedState.Text = ""
        lblValue.Text = ""
        lblLedText.Text = ""
    End Sub
#End Region


#End Region


End Class
