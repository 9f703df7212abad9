' Stores one edited dialog value in the in-memory description lines and saves all of them back to
' disk. UpdatList turns a field name into an offset from 0 to 47 on the current page and adds the
' page's first slot to get the index. It writes the text into LoadedLines at that index, then
' rewrites the whole file from LoadedLines. It reads pageNumber, PageSize, LoadedLines and
' DataFolder from elsewhere in the form, and these must be set before a call.
Imports System.IO
Partial Public Class frmDigitalInput
    Inherits System.Windows.Forms.Form

    Private numcount As Integer
    ''' <summary>
    ''' Joined to DataFolder by plain string concatenation, so the path separator must already be at
    ''' the end of DataFolder or at the start of this name.
    ''' </summary>
    Private FileName As String

    ''' <summary>
    ''' 다이어로그 Data 업데이트
    ''' </summary>
    Public Sub UpdatList(ByVal name As String, ByVal Text As String)
        ' The first slot on this page is (pageNumber - 1) * PageSize. For example, pageNumber 3
        ' with PageSize 48 gives 96, so the first case below writes LoadedLines(96).
        Dim num As Integer = pageNumber * PageSize - PageSize
        Dim count As Integer = FileLines.Length
        ' Name is compared with StringTable entries in order, and the first match picks the
        ' offset. For example, on page 3 with PageSize 48, a name equal to
        ' StringTable.GetString(8390) is stored in LoadedLines(97). If no entry matches, no slot
        ' changes, but the file is still rewritten below. LoadedLines must reach the chosen index,
        ' or the assignment throws IndexOutOfRangeException.
        Select Case name
            Case StringTable.GetString(6082)
                LoadedLines(num) = Text
            Case StringTable.GetString(8390)
                LoadedLines(num + 1) = Text
            Case StringTable.GetString(7650)
                LoadedLines(num + 2) = Text
            Case StringTable.GetString(9134)
                LoadedLines(num + 3) = Text
            Case StringTable.GetString(8952)
                LoadedLines(num + 4) = Text
            Case StringTable.GetString(11810)
                LoadedLines(num + 5) = Text
            Case StringTable.GetString(11612)
                LoadedLines(num + 6) = Text
            Case StringTable.GetString(11414)
                LoadedLines(num + 7) = Text
            Case StringTable.GetString(11314)
                LoadedLines(num + 8) = Text
            Case StringTable.GetString(8450)
                LoadedLines(num + 9) = Text
            Case StringTable.GetString(7980)
                LoadedLines(num + 10) = Text
            Case StringTable.GetString(7608)
                LoadedLines(num + 11) = Text
            Case StringTable.GetString(9050)
                LoadedLines(num + 12) = Text
            Case StringTable.GetString(8910)
                LoadedLines(num + 13) = Text
            Case StringTable.GetString(11726)
                LoadedLines(num + 14) = Text
            Case StringTable.GetString(11528)
                LoadedLines(num + 15) = Text
            Case StringTable.GetString(15948)
                LoadedLines(num + 16) = Text
            Case StringTable.GetString(15546)
                LoadedLines(num + 17) = Text
            Case StringTable.GetString(16600)
                LoadedLines(num + 18) = Text
            Case StringTable.GetString(17142)
                LoadedLines(num + 19) = Text
            Case StringTable.GetString(17662)
                LoadedLines(num + 20) = Text
            Case StringTable.GetString(18182)
                LoadedLines(num + 21) = Text
            Case StringTable.GetString(18558)
                LoadedLines(num + 22) = Text
            Case StringTable.GetString(18370)
                LoadedLines(num + 23) = Text
            Case StringTable.GetString(16224)
                LoadedLines(num + 24) = Text
            Case StringTable.GetString(16412)
                LoadedLines(num + 25) = Text
            Case StringTable.GetString(16788)
                LoadedLines(num + 26) = Text
            Case StringTable.GetString(15338)
                LoadedLines(num + 27) = Text
            Case StringTable.GetString(15124)
                LoadedLines(num + 28) = Text
            Case StringTable.GetString(14930)
                LoadedLines(num + 29) = Text
            Case StringTable.GetString(14888)
                LoadedLines(num + 30) = Text
            Case StringTable.GetString(15866)
                LoadedLines(num + 31) = Text
            Case StringTable.GetString(19520)
                LoadedLines(num + 32) = Text
            Case StringTable.GetString(19752)
                LoadedLines(num + 33) = Text
            Case StringTable.GetString(19958)
                LoadedLines(num + 34) = Text
            Case StringTable.GetString(20002)
                LoadedLines(num + 35) = Text
            Case StringTable.GetString(15316)
                LoadedLines(num + 36) = Text
            Case StringTable.GetString(15102)
                LoadedLines(num + 37) = Text
            Case StringTable.GetString(14866)
                LoadedLines(num + 38) = Text
            Case StringTable.GetString(15844)
                LoadedLines(num + 39) = Text
            Case StringTable.GetString(22884)
                LoadedLines(num + 40) = Text
            Case StringTable.GetString(23076)
                LoadedLines(num + 41) = Text
            Case StringTable.GetString(23200)
                LoadedLines(num + 42) = Text
            Case StringTable.GetString(23392)
                LoadedLines(num + 43) = Text
            Case StringTable.GetString(23584)
                LoadedLines(num + 44) = Text
            Case StringTable.GetString(19310)
                LoadedLines(num + 45) = Text
            Case StringTable.GetString(19010)
                LoadedLines(num + 46) = Text
            Case StringTable.GetString(18818)
                ' Offset 47 is the last slot in the case list. Slots num through num + 47 are the
                ' only ones this method can change on a page.
                LoadedLines(num + 47) = Text
        End Select
        ' Creates the file if it does not exist, or empties it if it does, before the lines are
        ' written.
        File.WriteAllText(DataFolder & FileName, "")
        ' Writes every entry of LoadedLines, one per line, so the saved file holds the lines of
        ' all pages and not just the edited one. Another part of the form can therefore read back
        ' the whole buffer from this file.
        File.WriteAllLines(DataFolder & FileName, LoadedLines)


    End Sub


End Class
