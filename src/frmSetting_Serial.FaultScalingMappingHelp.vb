' Shows context help in the txtHelp box as the user hovers over fault-detection, scaling and
' I/O-mapping controls on this settings form. Each MouseEnter handler reads the sending control's
' Name and passes it to a Select Case method, which sets txtHelp.Text from a numbered entry in
' StringTable. Each matching MouseLeave handler puts back the default text, entry 10000, so the
' box shows help only while the pointer is over a control. A name that no case matches leaves the
' current text as it is, and the reserved combo box is matched by its selected text rather than
' its control name.
Partial Public Class frmSetting_Serial
    Inherits Form

    ''' <summary>
    ''' Turns the numeric string id into an Integer key for StringTable. CInt throws
    ''' InvalidCastException if the id is not numeric, so every id passed here must be a digit
    ''' string such as "10216".
    ''' </summary>
    Private Function GetResourceString(id As String) As String
        Return StringTable.GetString(CInt(id))
    End Function

    ''' <summary>
    ''' Maps a fault-detection control name to its help entry. Matching is exact and, under the
    ''' default Option Compare Binary, case-sensitive, so "txtDFAidiffAI" and "txtDFAIDiffSn" must
    ''' be written with the same letter case as the control names. An unmatched name changes
    ''' nothing.
    ''' </summary>
    Public Sub SelectHelpFaultDetectionConfiguration(Name As String)
        Select Case Name
            ' The three reset-timer boxes share entry 10216.
            Case Is = "txtDFResetTimer1"
                txtHelp.Text = GetResourceString("10216")
            Case Is = "txtDFResetTimer2"
                txtHelp.Text = GetResourceString("10216")
            Case Is = "txtDFResetTimer3"
                txtHelp.Text = GetResourceString("10216")
            Case Is = "txtDFCommErrorTO"
                txtHelp.Text = GetResourceString("10217")
            Case Is = "txtDFSensorRespErrorTO"
                txtHelp.Text = GetResourceString("10218")
            Case Is = "txtDFAIDiffSn"
                txtHelp.Text = GetResourceString("10219")
            Case Is = "txtDFAidiffAI"
                txtHelp.Text = GetResourceString("10220")
            Case Is = "txtDFDIDiffDI"
                txtHelp.Text = GetResourceString("10221")
            Case Is = "txtDFDiDiffSn"
                txtHelp.Text = GetResourceString("10223")
            Case Is = "txtDFDiTimer"
                txtHelp.Text = GetResourceString("10224")
            Case Is = "txtDFPIDiffSn"
                txtHelp.Text = GetResourceString("10225")
            Case Is = "txtDFPiTimer"
                txtHelp.Text = GetResourceString("10227")
            Case Is = "txtDFFlowIDiffSn"
                txtHelp.Text = GetResourceString("10228")
            ' The combo box has no single help text, so its current selection is looked up instead
            ' of the Name argument.
            Case Is = "cmbReserved"
                SelectHelpFaultDetectionConfigurationForReserved(cmbReserved.Text)
        End Select
    End Sub
    ''' <summary>
    ''' Picks help for a reserved-output selection. FD1 and FD3 variants and any "USER…" entry all
    ''' resolve to 10230, while only the FD2 variants have their own entries, 10231 to 10234. With
    ''' Nothing, Len returns 0 and no case matches, so the text stays as it was.
    ''' </summary>
    Public Sub SelectHelpFaultDetectionConfigurationForReserved(Name As String)
        ' "NO SELECT" returns early and leaves the previous help text in place rather than showing
        ' a default.
        If Name = "NO SELECT" Then Exit Sub
        ' The length test runs before Substring because AndAlso short-circuits, and Substring(0,
        ' 4) would throw on a shorter string. For example, "USER3" shows 10230. "USE" fails the
        ' length test, then matches no case below, so the text is left unchanged.
        If Len(Name) >= 4 AndAlso Name.Substring(0, 4) = "USER" Then
            txtHelp.Text = GetResourceString("10230")
            Exit Sub
        End If
        ' These cases are matched only after the "USER" prefix test, so a name starting with
        ' "USER" never reaches them.
        Select Case Name
            Case "FD1_Key"
                txtHelp.Text = GetResourceString("10230")
            Case "FD1_Horn"
                txtHelp.Text = GetResourceString("10230")
            Case "FD1"
                txtHelp.Text = GetResourceString("10230")
            Case "FD1_Strobe"
                txtHelp.Text = GetResourceString("10230")
            Case "FD2_Key"
                txtHelp.Text = GetResourceString("10231")
            Case "FD2_Horn"
                txtHelp.Text = GetResourceString("10232")
            Case "FD2"
                txtHelp.Text = GetResourceString("10233")
            Case "FD2_Strobe"
                txtHelp.Text = GetResourceString("10234")
            Case "FD3_Key"
                txtHelp.Text = GetResourceString("10230")
            Case "FD3_Horn"
                txtHelp.Text = GetResourceString("10230")
            Case "FD3"
                txtHelp.Text = GetResourceString("10230")
            Case "FD3_Strobe"
                txtHelp.Text = GetResourceString("10230")
        End Select
    End Sub
    ''' <summary>
    ''' Shows the scaling help when the pointer enters any of the fifteen txtAIScaling boxes.
    ''' ShowDefaultHelp handles the matching MouseLeave events and restores the default text.
    ''' </summary>
    Private Sub OnFaultDetectionHelpRequested2(sender As Object, e As EventArgs) Handles txtAIScaling11.MouseEnter,
                                                                            txtAIScaling12.MouseEnter,
                                                                            txtAIScaling13.MouseEnter,
                                                                            txtAIScaling14.MouseEnter,
                                                                            txtAIScaling15.MouseEnter,
                                                                            txtAIScaling6.MouseEnter,
                                                                            txtAIScaling7.MouseEnter,
                                                                            txtAIScaling8.MouseEnter,
                                                                            txtAIScaling9.MouseEnter,
                                                                            txtAIScaling10.MouseEnter,
                                                                            txtAIScaling5.MouseEnter,
                                                                            txtAIScaling4.MouseEnter,
                                                                            txtAIScaling3.MouseEnter,
                                                                            txtAIScaling2.MouseEnter,
                                                                            txtAIScaling1.MouseEnter
        ' The cast needs every wired control to be a TextBox or a type derived from it. Any other
        ' sender makes CType throw InvalidCastException.
        Dim myObj As TextBox = CType(sender, TextBox)
        ' The routing goes through SelectHelpFultDectectionConfiguration, not
        ' SelectHelpFaultDetectionConfiguration, so a new txtAIScaling box needs a case in that
        ' method as well as a Handles entry here.
        SelectHelpFultDectectionConfiguration(myObj.Name)
    End Sub
    ''' <summary>
    ''' Its Handles list must stay in step with OnFaultDetectionHelpRequested2. A box wired only for
    ''' MouseEnter would leave its help showing after the pointer moves away.
    ''' </summary>
    Private Sub ShowDefaultHelp(sender As Object, e As EventArgs) Handles txtAIScaling11.MouseLeave,
                                                                                            txtAIScaling12.MouseLeave,
                                                                                            txtAIScaling13.MouseLeave,
                                                                                            txtAIScaling14.MouseLeave,
                                                                                            txtAIScaling15.MouseLeave,
                                                                                            txtAIScaling6.MouseLeave,
                                                                                            txtAIScaling7.MouseLeave,
                                                                                            txtAIScaling8.MouseLeave,
                                                                                            txtAIScaling9.MouseLeave,
                                                                                            txtAIScaling10.MouseLeave,
                                                                                            txtAIScaling5.MouseLeave,
                                                                                            txtAIScaling4.MouseLeave,
                                                                                            txtAIScaling3.MouseLeave,
                                                                                            txtAIScaling2.MouseLeave,
                                                                                            txtAIScaling1.MouseLeave

        ' Entry 10000 is the resting help text shared by both MouseLeave handlers in this file.
        txtHelp.Text = GetResourceString("10000")
    End Sub

    ''' <summary>
    ''' All fifteen scaling names give the same entry, 10235, so the per-name cases only decide
    ''' which controls get help. A name outside txtAIScaling1 to txtAIScaling15 leaves the text
    ''' unchanged.
    ''' </summary>
    Public Sub SelectHelpFultDectectionConfiguration(Name As String)
        Select Case Name
            Case Is = "txtAIScaling1"
                txtHelp.Text = GetResourceString("10235")
            Case Is = "txtAIScaling2"
                txtHelp.Text = GetResourceString("10235")
            Case Is = "txtAIScaling3"
                txtHelp.Text = GetResourceString("10235")
            Case Is = "txtAIScaling4"
                txtHelp.Text = GetResourceString("10235")
            Case Is = "txtAIScaling5"
                txtHelp.Text = GetResourceString("10235")
            Case Is = "txtAIScaling6"
                txtHelp.Text = GetResourceString("10235")
            Case Is = "txtAIScaling7"
                txtHelp.Text = GetResourceString("10235")
            Case Is = "txtAIScaling8"
                txtHelp.Text = GetResourceString("10235")
            Case Is = "txtAIScaling9"
                txtHelp.Text = GetResourceString("10235")
            Case Is = "txtAIScaling10"
                txtHelp.Text = GetResourceString("10235")
            Case Is = "txtAIScaling11"
                txtHelp.Text = GetResourceString("10235")
            Case Is = "txtAIScaling12"
                txtHelp.Text = GetResourceString("10235")
            Case Is = "txtAIScaling13"
                txtHelp.Text = GetResourceString("10235")
            Case Is = "txtAIScaling14"
                txtHelp.Text = GetResourceString("10235")
            Case Is = "txtAIScaling15"
                txtHelp.Text = GetResourceString("10235")
        End Select
    End Sub

    ''' <summary>
    ''' Covers sixty keyboard-input boxes, KeyboardInput2000 to KeyboardInput2059, listed out of
    ''' numeric order. ResetHelpText2 handles the same sixty controls on MouseLeave, so a control
    ''' added here should be added there too.
    ''' </summary>
    Private Sub OnLocalIOMappingHelpRequested(sender As Object, e As EventArgs) Handles KeyboardInput2059.MouseEnter, KeyboardInput2057.MouseEnter, KeyboardInput2058.MouseEnter, KeyboardInput2050.MouseEnter, KeyboardInput2051.MouseEnter, KeyboardInput2052.MouseEnter, KeyboardInput2053.MouseEnter, KeyboardInput2054.MouseEnter, KeyboardInput2055.MouseEnter, KeyboardInput2056.MouseEnter, KeyboardInput2049.MouseEnter, KeyboardInput2047.MouseEnter, KeyboardInput2048.MouseEnter, KeyboardInput2040.MouseEnter, KeyboardInput2041.MouseEnter, KeyboardInput2042.MouseEnter, KeyboardInput2043.MouseEnter, KeyboardInput2044.MouseEnter, KeyboardInput2045.MouseEnter, KeyboardInput2046.MouseEnter, KeyboardInput2039.MouseEnter, KeyboardInput2037.MouseEnter, KeyboardInput2038.MouseEnter, KeyboardInput2030.MouseEnter, KeyboardInput2031.MouseEnter, KeyboardInput2032.MouseEnter, KeyboardInput2033.MouseEnter, KeyboardInput2034.MouseEnter, KeyboardInput2035.MouseEnter, KeyboardInput2036.MouseEnter, KeyboardInput2029.MouseEnter, KeyboardInput2027.MouseEnter, KeyboardInput2028.MouseEnter, KeyboardInput2020.MouseEnter, KeyboardInput2021.MouseEnter, KeyboardInput2022.MouseEnter, KeyboardInput2023.MouseEnter, KeyboardInput2024.MouseEnter, KeyboardInput2025.MouseEnter, KeyboardInput2026.MouseEnter, KeyboardInput2019.MouseEnter, KeyboardInput2017.MouseEnter, KeyboardInput2018.MouseEnter, KeyboardInput2010.MouseEnter, KeyboardInput2011.MouseEnter, KeyboardInput2012.MouseEnter, KeyboardInput2013.MouseEnter, KeyboardInput2014.MouseEnter, KeyboardInput2015.MouseEnter, KeyboardInput2016.MouseEnter, KeyboardInput2009.MouseEnter, KeyboardInput2007.MouseEnter, KeyboardInput2008.MouseEnter, KeyboardInput2000.MouseEnter, KeyboardInput2001.MouseEnter, KeyboardInput2002.MouseEnter, KeyboardInput2003.MouseEnter, KeyboardInput2004.MouseEnter, KeyboardInput2005.MouseEnter, KeyboardInput2006.MouseEnter
        ' As with the scaling handler, every control in the list must be a TextBox, or the cast
        ' throws.
        Dim myObj As TextBox = CType(sender, TextBox)
        ' The help shown for these boxes depends only on SelectHelpLocalI_OMappingConfiguration
        ' and the control name it receives.
        SelectHelpLocalI_OMappingConfiguration(myObj.Name)
    End Sub


    ''' <summary>
    ''' Restores the default text when the pointer leaves any of the sixty keyboard-input boxes.
    ''' When the pointer moves straight onto another wired box, that box's MouseEnter then replaces
    ''' this text.
    ''' </summary>
    Private Sub ResetHelpText2(sender As Object, e As EventArgs) Handles KeyboardInput2059.MouseLeave, KeyboardInput2057.MouseLeave, KeyboardInput2058.MouseLeave, KeyboardInput2050.MouseLeave, KeyboardInput2051.MouseLeave, KeyboardInput2052.MouseLeave, KeyboardInput2053.MouseLeave, KeyboardInput2054.MouseLeave, KeyboardInput2055.MouseLeave, KeyboardInput2056.MouseLeave, KeyboardInput2049.MouseLeave, KeyboardInput2047.MouseLeave, KeyboardInput2048.MouseLeave, KeyboardInput2040.MouseLeave, KeyboardInput2041.MouseLeave, KeyboardInput2042.MouseLeave, KeyboardInput2043.MouseLeave, KeyboardInput2044.MouseLeave, KeyboardInput2045.MouseLeave, KeyboardInput2046.MouseLeave, KeyboardInput2039.MouseLeave, KeyboardInput2037.MouseLeave, KeyboardInput2038.MouseLeave, KeyboardInput2030.MouseLeave, KeyboardInput2031.MouseLeave, KeyboardInput2032.MouseLeave, KeyboardInput2033.MouseLeave, KeyboardInput2034.MouseLeave, KeyboardInput2035.MouseLeave, KeyboardInput2036.MouseLeave, KeyboardInput2029.MouseLeave, KeyboardInput2027.MouseLeave, KeyboardInput2028.MouseLeave, KeyboardInput2020.MouseLeave, KeyboardInput2021.MouseLeave, KeyboardInput2022.MouseLeave, KeyboardInput2023.MouseLeave, KeyboardInput2024.MouseLeave, KeyboardInput2025.MouseLeave, KeyboardInput2026.MouseLeave, KeyboardInput2019.MouseLeave, KeyboardInput2017.MouseLeave, KeyboardInput2018.MouseLeave, KeyboardInput2010.MouseLeave, KeyboardInput2011.MouseLeave, KeyboardInput2012.MouseLeave, KeyboardInput2013.MouseLeave, KeyboardInput2014.MouseLeave, KeyboardInput2015.MouseLeave, KeyboardInput2016.MouseLeave, KeyboardInput2009.MouseLeave, KeyboardInput2007.MouseLeave, KeyboardInput2008.MouseLeave, KeyboardInput2000.MouseLeave, KeyboardInput2001.MouseLeave, KeyboardInput2002.MouseLeave, KeyboardInput2003.MouseLeave, KeyboardInput2004.MouseLeave, KeyboardInput2005.MouseLeave, KeyboardInput2006.MouseLeave
        ' Uses the same default entry as ShowDefaultHelp, so every wired control falls back to one
        ' shared resting text.
        txtHelp.Text = GetResourceString("10000")
    End Sub

End Class
