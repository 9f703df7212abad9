' Shows context help on the settings form. When the pointer enters one of the txtAIScaling boxes
' or one of the KeyboardInput boxes, a MouseEnter handler passes the control's Name to a lookup
' routine, and that routine writes a help string into txtHelp. When the pointer leaves, a
' MouseLeave handler clears txtHelp. The scaling lookup compares Name against literal strings.
' SelectHelpFaultDetectionConfigurationForReserved compares Name against entries fetched at run
' time from StringTable.AZASnYCh9yq by integer index. No state is kept between events, and a name
' that no lookup matches leaves txtHelp holding whatever it had before.
Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

#Region " Windows Help "

    ''' <summary>
    ''' Maps a control name to help text in three stages, and each Select Case stops at its first
    ''' match. First, an exact check against one StringTable entry sets nothing. Next comes a
    ''' four-character prefix test for "REV-". Last come exact matches against twelve StringTable
    ''' entries. The REV- prefix and eight of the twelve entries produce the text at index 181998,
    ''' and the other four produce their own texts. A name that reaches no case leaves txtHelp
    ''' unchanged.
    ''' </summary>
    Sub SelectHelpFaultDetectionConfigurationForReserved(ByVal Name As String)
        Select Case Name
            ' This exact match is tested before Substring runs, so this one name, whatever its
            ' length, returns without changing txtHelp and never reaches the prefix test.
            Case StringTable.AZASnYCh9yq(71910)
            Case Else
                ' Substring(0, 4) needs Name to have at least four characters. A shorter name that
                ' missed the case above raises ArgumentOutOfRangeException, and Nothing raises
                ' NullReferenceException. For example, "REV-12" yields "REV-" and takes the next
                ' branch, while "REVX" yields "REVX" and falls to the inner list.
                Select Case Name.Substring(0, 4)
                    Case "REV-"
                        ' Every name with the REV- prefix gets the same text, whatever follows the
                        ' prefix.
                        txtHelp.Text = StringTable.AZASnYCh9yq(181998)
                    Case Else
                        ' Reached only when the first four characters are not "REV-". The full
                        ' Name is then compared again, this time against StringTable entries.
                        Select Case Name
                            Case StringTable.AZASnYCh9yq(79554)
                                txtHelp.Text = StringTable.AZASnYCh9yq(181998)
                            Case StringTable.AZASnYCh9yq(79588)
                                txtHelp.Text = StringTable.AZASnYCh9yq(181998)
                            Case StringTable.AZASnYCh9yq(79628)
                                txtHelp.Text = StringTable.AZASnYCh9yq(181998)
                            Case StringTable.AZASnYCh9yq(79670)
                                txtHelp.Text = StringTable.AZASnYCh9yq(181998)
                            Case StringTable.AZASnYCh9yq(80250)
                                ' The entries at 80250, 80290, 80316 and 80358 are the only ones
                                ' here that each get their own help text; the other eight share
                                ' index 181998.
                                txtHelp.Text = StringTable.AZASnYCh9yq(182064)
                            Case StringTable.AZASnYCh9yq(80290)
                                txtHelp.Text = StringTable.AZASnYCh9yq(182092)
                            Case StringTable.AZASnYCh9yq(80316)
                                txtHelp.Text = StringTable.AZASnYCh9yq(182122)
                            Case StringTable.AZASnYCh9yq(80358)
                                txtHelp.Text = StringTable.AZASnYCh9yq(182136)
                            Case StringTable.AZASnYCh9yq(182018)
                                txtHelp.Text = StringTable.AZASnYCh9yq(181998)
                            Case StringTable.AZASnYCh9yq(80432)
                                txtHelp.Text = StringTable.AZASnYCh9yq(181998)
                            Case StringTable.AZASnYCh9yq(80484)
                                txtHelp.Text = StringTable.AZASnYCh9yq(181998)
                            Case StringTable.AZASnYCh9yq(80528)
                                ' A name equal to none of these entries falls through, because
                                ' there is no Case Else, and the previous help text stays in
                                ' place.
                                txtHelp.Text = StringTable.AZASnYCh9yq(181998)
                        End Select
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Shared MouseEnter handler for all fifteen txtAIScaling boxes. It routes by the control's
    ''' Name property, so changing a box's Name changes which case, if any, that box hits.
    ''' </summary>
    Private Sub OnFaultDetectionTextBoxEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAIScaling11.MouseEnter, txtAIScaling12.MouseEnter, _
                                                                                            txtAIScaling13.MouseEnter, txtAIScaling14.MouseEnter, _
                                                                                            txtAIScaling15.MouseEnter, txtAIScaling6.MouseEnter, _
                                                                                            txtAIScaling7.MouseEnter, txtAIScaling8.MouseEnter, _
                                                                                            txtAIScaling9.MouseEnter, txtAIScaling10.MouseEnter, _
                                                                                            txtAIScaling5.MouseEnter, txtAIScaling4.MouseEnter, _
                                                                                            txtAIScaling3.MouseEnter, txtAIScaling2.MouseEnter, _
                                                                                            txtAIScaling1.MouseEnter

        ' The cast expects each wired sender to be a TextBox; a sender of any other control type
        ' raises InvalidCastException here.
        Dim txt As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)

        ' Calls the scaling lookup, not SelectHelpFaultDetectionConfigurationForReserved. That
        ' lookup matches "AI-Scaling" strings, so help appears only when a box's Name holds one of
        ' those strings rather than the field identifier.
        SelectHelpFultDectectionConfiguration(txt.Name)

    End Sub

    ''' <summary>
    ''' Covers the same fifteen boxes as the MouseEnter handler above, so scaling help stays visible
    ''' only while the pointer is over one of them.
    ''' </summary>
    Private Sub ShowDefaultHelp3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAIScaling11.MouseLeave, txtAIScaling12.MouseLeave, _
                                                                                            txtAIScaling13.MouseLeave, txtAIScaling14.MouseLeave, _
                                                                                            txtAIScaling15.MouseLeave, txtAIScaling6.MouseLeave, _
                                                                                            txtAIScaling7.MouseLeave, txtAIScaling8.MouseLeave, _
                                                                                            txtAIScaling9.MouseLeave, txtAIScaling10.MouseLeave, _
                                                                                            txtAIScaling5.MouseLeave, txtAIScaling4.MouseLeave, _
                                                                                            txtAIScaling3.MouseLeave, txtAIScaling2.MouseLeave, _
                                                                                            txtAIScaling1.MouseLeave

        ' Assigning vbNullString (Nothing) to Text empties the box; it does not bring back any
        ' earlier help text.
        txtHelp.Text = vbNullString

    End Sub

    ''' <summary>
    ''' Three Case groups cover AI-Scaling1 through AI-Scaling15 in blocks of five, and every group
    ''' assigns the same literal, so all fifteen names yield identical help. For example,
    ''' "AI-Scaling7" matches the second group. Because of the grouping, one block can get different
    ''' text by editing a single assignment. Any other name, including a field identifier such as
    ''' txtAIScaling7, matches nothing and leaves txtHelp as it was.
    ''' </summary>
    Sub SelectHelpFultDectectionConfiguration(ByVal Name As String)
        Select Case Name
            Case "AI-Scaling11", "AI-Scaling12", "AI-Scaling13", "AI-Scaling14", "AI-Scaling15"
                Me.txtHelp.Text = "Configuration_Scaling2"
            Case "AI-Scaling6", "AI-Scaling7", "AI-Scaling8", "AI-Scaling9", "AI-Scaling10"
                Me.txtHelp.Text = "Configuration_Scaling2"
            Case "AI-Scaling1", "AI-Scaling2", "AI-Scaling3", "AI-Scaling4", "AI-Scaling5"
                Me.txtHelp.Text = "Configuration_Scaling2"
        End Select
    End Sub

    ''' <summary>
    ''' MouseEnter handler shared by the sixty KeyboardInput boxes numbered 2000 through 2059. The
    ''' order of the Handles list has no effect on the wiring.
    ''' </summary>
    Private Sub OnLocalMappingTextBoxEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardInput2059.MouseEnter, KeyboardInput2057.MouseEnter, _
                                                                                           KeyboardInput2058.MouseEnter, KeyboardInput2050.MouseEnter, _
                                                                                           KeyboardInput2051.MouseEnter, KeyboardInput2052.MouseEnter, _
                                                                                           KeyboardInput2053.MouseEnter, KeyboardInput2054.MouseEnter, _
                                                                                           KeyboardInput2055.MouseEnter, KeyboardInput2056.MouseEnter, _
                                                                                           KeyboardInput2049.MouseEnter, KeyboardInput2047.MouseEnter, _
                                                                                           KeyboardInput2048.MouseEnter, KeyboardInput2040.MouseEnter, _
                                                                                           KeyboardInput2041.MouseEnter, KeyboardInput2042.MouseEnter, _
                                                                                           KeyboardInput2043.MouseEnter, KeyboardInput2044.MouseEnter, _
                                                                                           KeyboardInput2045.MouseEnter, KeyboardInput2046.MouseEnter, _
                                                                                           KeyboardInput2039.MouseEnter, KeyboardInput2037.MouseEnter, _
                                                                                           KeyboardInput2038.MouseEnter, KeyboardInput2030.MouseEnter, _
                                                                                           KeyboardInput2031.MouseEnter, KeyboardInput2032.MouseEnter, _
                                                                                           KeyboardInput2033.MouseEnter, KeyboardInput2034.MouseEnter, _
                                                                                           KeyboardInput2035.MouseEnter, KeyboardInput2036.MouseEnter, _
                                                                                           KeyboardInput2029.MouseEnter, KeyboardInput2027.MouseEnter, _
                                                                                           KeyboardInput2028.MouseEnter, KeyboardInput2020.MouseEnter, _
                                                                                           KeyboardInput2021.MouseEnter, KeyboardInput2022.MouseEnter, _
                                                                                           KeyboardInput2023.MouseEnter, KeyboardInput2024.MouseEnter, _
                                                                                           KeyboardInput2025.MouseEnter, KeyboardInput2026.MouseEnter, _
                                                                                           KeyboardInput2019.MouseEnter, KeyboardInput2017.MouseEnter, _
                                                                                           KeyboardInput2018.MouseEnter, KeyboardInput2010.MouseEnter, _
                                                                                           KeyboardInput2011.MouseEnter, KeyboardInput2012.MouseEnter, _
                                                                                           KeyboardInput2013.MouseEnter, KeyboardInput2014.MouseEnter, _
                                                                                           KeyboardInput2015.MouseEnter, KeyboardInput2016.MouseEnter, _
                                                                                           KeyboardInput2009.MouseEnter, KeyboardInput2007.MouseEnter, _
                                                                                           KeyboardInput2008.MouseEnter, KeyboardInput2000.MouseEnter, _
                                                                                           KeyboardInput2001.MouseEnter, KeyboardInput2002.MouseEnter, _
                                                                                           KeyboardInput2003.MouseEnter, KeyboardInput2004.MouseEnter, _
                                                                                           KeyboardInput2005.MouseEnter, KeyboardInput2006.MouseEnter

        ' Same TextBox cast as the scaling handler; a sender that is not a TextBox raises
        ' InvalidCastException.
        Dim txt As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)

        ' Passes the Name to SelectHelpLocalI_OMappingConfiguration, and that routine's matching
        ' decides what, if anything, appears in txtHelp.
        SelectHelpLocalI_OMappingConfiguration(txt.Name)
    End Sub

    ''' <summary>
    ''' Clears the help box on MouseLeave for the same sixty boxes. A box added to the MouseEnter
    ''' list but not here would keep its help text after the pointer moves away.
    ''' </summary>
    Private Sub ResetHelpText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyboardInput2059.MouseLeave, KeyboardInput2057.MouseLeave, _
                                                                                            KeyboardInput2058.MouseLeave, KeyboardInput2050.MouseLeave, _
                                                                                            KeyboardInput2051.MouseLeave, KeyboardInput2052.MouseLeave, _
                                                                                            KeyboardInput2053.MouseLeave, KeyboardInput2054.MouseLeave, _
                                                                                            KeyboardInput2055.MouseLeave, KeyboardInput2056.MouseLeave, _
                                                                                            KeyboardInput2049.MouseLeave, KeyboardInput2047.MouseLeave, _
                                                                                            KeyboardInput2048.MouseLeave, KeyboardInput2040.MouseLeave, _
                                                                                            KeyboardInput2041.MouseLeave, KeyboardInput2042.MouseLeave, _
                                                                                            KeyboardInput2043.MouseLeave, KeyboardInput2044.MouseLeave, _
                                                                                            KeyboardInput2045.MouseLeave, KeyboardInput2046.MouseLeave, _
                                                                                            KeyboardInput2039.MouseLeave, KeyboardInput2037.MouseLeave, _
                                                                                            KeyboardInput2038.MouseLeave, KeyboardInput2030.MouseLeave, _
                                                                                            KeyboardInput2031.MouseLeave, KeyboardInput2032.MouseLeave, _
                                                                                            KeyboardInput2033.MouseLeave, KeyboardInput2034.MouseLeave, _
                                                                                            KeyboardInput2035.MouseLeave, KeyboardInput2036.MouseLeave, _
                                                                                            KeyboardInput2029.MouseLeave, KeyboardInput2027.MouseLeave, _
                                                                                            KeyboardInput2028.MouseLeave, KeyboardInput2020.MouseLeave, _
                                                                                            KeyboardInput2021.MouseLeave, KeyboardInput2022.MouseLeave, _
                                                                                            KeyboardInput2023.MouseLeave, KeyboardInput2024.MouseLeave, _
                                                                                            KeyboardInput2025.MouseLeave, KeyboardInput2026.MouseLeave, _
                                                                                            KeyboardInput2019.MouseLeave, KeyboardInput2017.MouseLeave, _
                                                                                            KeyboardInput2018.MouseLeave, KeyboardInput2010.MouseLeave, _
                                                                                            KeyboardInput2011.MouseLeave, KeyboardInput2012.MouseLeave, _
                                                                                            KeyboardInput2013.MouseLeave, KeyboardInput2014.MouseLeave, _
                                                                                            KeyboardInput2015.MouseLeave, KeyboardInput2016.MouseLeave, _
                                                                                            KeyboardInput2009.MouseLeave, KeyboardInput2007.MouseLeave, _
                                                                                            KeyboardInput2008.MouseLeave, KeyboardInput2000.MouseLeave, _
                                                                                            KeyboardInput2001.MouseLeave, KeyboardInput2002.MouseLeave, _
                                                                                            KeyboardInput2003.MouseLeave, KeyboardInput2004.MouseLeave, _
                                                                                            KeyboardInput2005.MouseLeave, KeyboardInput2006.MouseLeave

        ' Same clearing as ShowDefaultHelp3, applied to the KeyboardInput boxes.
        txtHelp.Text = vbNullString
    End Sub

#End Region

End Class
