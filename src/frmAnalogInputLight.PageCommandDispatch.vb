' Parses a page number out of a command string and shows the matching meter page, and applies a
' newly chosen time setting. DispatchCommand reads the digits into the shared Multiplier field
' before anything else, calls ShowAnalogInputState, and then calls UpdateMeterPage with that same
' Multiplier only when the string is one of the names Command01 through Command73. The combo-box
' handler passes the selected time index to SetTimeForTimer and then clears Splash.timer.
' Multiplier keeps its last parsed value after DispatchCommand returns, so other members of the
' partial class see the most recent page number even when no page update happened.
Option Explicit On

Partial Public Class frmAnalogInputLight
    Inherits Form
    'Partial class used to handle input and timed tests

    Private Sub DispatchCommand(ByRef e As String)
        ' Holds the one-character string taken from a five-character command.
        Dim sAITser As String
        ' Holds the two-character page digits taken from a longer command.
        Dim sAIIndex As String

        ' Commands must be at least five characters long (nine past the If), or the read throws.
        ' Only position 4 (or 7 and 8) is parsed, and other characters are ignored.
        If e.Length = 5 Then
            ' The Char at index 4 widens to a one-character string, so "xxxx3" yields "3" and then
            ' Multiplier 3.
            sAITser = e.Chars(4)
            ' Every name in the Select below is nine characters long, so a five-character command
            ' never matches a Case. It only sets Multiplier and refreshes the analog input state.
            Multiplier = Convert.ToInt32(sAITser)
        Else
            ' Any length other than five reads the two-digit page from positions 7 and 8, so
            ' "Command12" gives 12. Convert.ToInt32 throws FormatException if either character is
            ' not a digit.
            sAIIndex = e.Chars(7) + e.Chars(8)
            ' Multiplier is overwritten here before any name check, so an unmatched command such
            ' as "Command99" still leaves Multiplier at 99.
            Multiplier = Convert.ToInt32(sAIIndex)
        End If
        ' Runs for every command whose digits parse, whether or not a page update follows, and it
        ' runs before UpdateMeterPage.
        ShowAnalogInputState()
        ' Every listed case does the same thing. The string match only decides whether a page
        ' update happens, and the page number always comes from the parsed digits, not from which
        ' Case matched.
        Select Case e
            ' Worked example: "Command07" gives "0" and "7", which join to "07", then Multiplier
            ' 7, then UpdateMeterPage(7).
            Case "Command01"
                UpdateMeterPage(Multiplier)
            Case "Command02"
                UpdateMeterPage(Multiplier)
            Case "Command03"
                UpdateMeterPage(Multiplier)
            Case "Command04"
                UpdateMeterPage(Multiplier)
            Case "Command05"
                UpdateMeterPage(Multiplier)
            Case "Command06"
                UpdateMeterPage(Multiplier)
            Case "Command07"
                UpdateMeterPage(Multiplier)
            Case "Command08"
                UpdateMeterPage(Multiplier)
            Case "Command09"
                UpdateMeterPage(Multiplier)
            Case "Command10"
                UpdateMeterPage(Multiplier)
            Case "Command11"
                UpdateMeterPage(Multiplier)
            Case "Command12"
                UpdateMeterPage(Multiplier)
            Case "Command13"
                UpdateMeterPage(Multiplier)
            Case "Command14"
                UpdateMeterPage(Multiplier)
            Case "Command15"
                UpdateMeterPage(Multiplier)
            Case "Command16"
                UpdateMeterPage(Multiplier)
            Case "Command17"
                UpdateMeterPage(Multiplier)
            Case "Command18"
                UpdateMeterPage(Multiplier)
            Case "Command19"
                UpdateMeterPage(Multiplier)
            Case "Command20"
                UpdateMeterPage(Multiplier)
            Case "Command21"
                UpdateMeterPage(Multiplier)
            Case "Command22"
                UpdateMeterPage(Multiplier)
            Case "Command23"
                UpdateMeterPage(Multiplier)
            Case "Command24"
                UpdateMeterPage(Multiplier)
            Case "Command25"
                UpdateMeterPage(Multiplier)
            Case "Command26"
                UpdateMeterPage(Multiplier)
            Case "Command27"
                UpdateMeterPage(Multiplier)
            Case "Command28"
                UpdateMeterPage(Multiplier)
            Case "Command29"
                UpdateMeterPage(Multiplier)
            Case "Command30"
                UpdateMeterPage(Multiplier)
            Case "Command31"
                UpdateMeterPage(Multiplier)
            Case "Command32"
                UpdateMeterPage(Multiplier)
            Case "Command33"
                UpdateMeterPage(Multiplier)
            Case "Command34"
                UpdateMeterPage(Multiplier)
            Case "Command35"
                UpdateMeterPage(Multiplier)
            Case "Command36"
                UpdateMeterPage(Multiplier)
            Case "Command37"
                UpdateMeterPage(Multiplier)
            Case "Command38"
                UpdateMeterPage(Multiplier)
            Case "Command39"
                UpdateMeterPage(Multiplier)
            Case "Command40"
                UpdateMeterPage(Multiplier)
            Case "Command41"
                UpdateMeterPage(Multiplier)
            Case "Command42"
                UpdateMeterPage(Multiplier)
            Case "Command43"
                UpdateMeterPage(Multiplier)
            Case "Command44"
                UpdateMeterPage(Multiplier)
            Case "Command45"
                UpdateMeterPage(Multiplier)
            Case "Command46"
                UpdateMeterPage(Multiplier)
            Case "Command47"
                UpdateMeterPage(Multiplier)
            Case "Command48"
                UpdateMeterPage(Multiplier)
            Case "Command49"
                UpdateMeterPage(Multiplier)
            Case "Command50"
                UpdateMeterPage(Multiplier)
            Case "Command51"
                UpdateMeterPage(Multiplier)
            Case "Command52"
                UpdateMeterPage(Multiplier)
            Case "Command53"
                UpdateMeterPage(Multiplier)
            Case "Command54"
                UpdateMeterPage(Multiplier)
            Case "Command55"
                UpdateMeterPage(Multiplier)
            Case "Command56"
                UpdateMeterPage(Multiplier)
            Case "Command57"
                UpdateMeterPage(Multiplier)
            Case "Command58"
                UpdateMeterPage(Multiplier)
            Case "Command59"
                UpdateMeterPage(Multiplier)
            Case "Command60"
                UpdateMeterPage(Multiplier)
            Case "Command61"
                UpdateMeterPage(Multiplier)
            Case "Command62"
                UpdateMeterPage(Multiplier)
            Case "Command63"
                UpdateMeterPage(Multiplier)
            Case "Command64"
                UpdateMeterPage(Multiplier)
            Case "Command65"
                UpdateMeterPage(Multiplier)
            Case "Command66"
                UpdateMeterPage(Multiplier)
            Case "Command67"
                UpdateMeterPage(Multiplier)
            Case "Command68"
                UpdateMeterPage(Multiplier)
            Case "Command69"
                UpdateMeterPage(Multiplier)
            Case "Command70"
                UpdateMeterPage(Multiplier)
            Case "Command71"
                UpdateMeterPage(Multiplier)
            Case "Command72"
                UpdateMeterPage(Multiplier)
            Case "Command73"
                UpdateMeterPage(Multiplier)
            ' Reached by "Command00", by "Command74" and higher, and by every five-character
            ' command. Multiplier has already changed and the state has been shown, but no page is
            ' updated.
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Fires whenever the selection changes, including when the selection is cleared.
    ''' </summary>
    Private Sub OnTimeSelectionChanged(sender As Object, e As EventArgs) Handles cmbTime.SelectedIndexChanged
        ' SelectedIndex is -1 when no item is selected, so SetTimeForTimer only ever receives a
        ' valid list index.
        If (cmbTime.SelectedIndex > -1) Then
            Dim index As Integer
            index = cmbTime.SelectedIndex
            SetTimeForTimer(index)
        End If
        ' Runs on every selection change, even a cleared one, so Splash.timer is reset whether or
        ' not a new time was applied.
        Splash.timer = 0

    End Sub

End Class
