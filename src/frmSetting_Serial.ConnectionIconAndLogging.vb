' Shows help for the Local I/O mapping fields, opens a help PDF, animates a connection icon once a
' Modbus RTU link comes up, and appends timestamped lines to a log file. The connection icon is
' driven by three fields, _connectionState, _connectState and _reconnectPending, plus the counter
' _connectAttempts. The connection event arms them and each timer tick advances them. Logging
' follows a fixed chain. An Enter press on a keyboard field builds a message with the register
' offset, and WriteLogText refreshes the timestamp through GetTimeAndDate before appending it to
' Path & LogFileName.
Imports System.IO
Imports System.Management
Imports System.Runtime.InteropServices
Imports App.Images

Partial Public Class frmSetting_Serial
    Inherits Form

    ''' <summary>
    ''' Every listed control name ends in the same SetHelpText(_helpTopic) call, so the text shown
    ''' depends only on the current _helpTopic, not on which field was named. A name not in the list
    ''' leaves txtHelp as it was.
    ''' </summary>
    Public Sub SelectHelpLocalI_OMappingConfiguration(ByVal Name As String)
        Select Case Name
            Case ("txtCompactIEDModem")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingIsDigitalOutputModuleInstalled2")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingIsDigitalInputModuleInstalled2")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingIsAnalogOutputModuleInstalled2")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingIsAnalogInputModuleInstalled2")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingIsAnalogInputModuleBSideInstalled")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingIsAnalogOutputChannelsModuleInstalled2")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingIsDigitalInputModuleInstalled1")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingIsDigitalOutputModuleInstalled1")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingIsAnalogInputModuleInstalled1")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingIsAnalogOutputModuleInstalled1")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingOptocouplerOperatingMode4")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingOptocouplerOperatingMode3")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingOptocouplerOperatingMode2")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingOptocouplerOperatingMode1")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingOptocouplerOperatingMode0")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingOutputOperatingMode7")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingOutputOperatingMode6")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingOutputOperatingMode5")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingOutputOperatingMode4")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingOutputOperatingMode3")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingOutputOperatingMode2")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingOutputOperatingMode1")
                SetHelpText(_helpTopic)
            Case ("txtLocalI_OMappingOutputOperatingMode0")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputUnsignedOperatingMode4")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputUnsignedOperatingMode3")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputUnsignedOperatingMode2")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputUnsignedOperatingMode1")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputUnsignedOperatingMode0")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputBipolarOperatingMode4")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputBipolarOperatingMode3")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputBipolarOperatingMode2")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputBipolarOperatingMode1")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputBipolarOperatingMode0")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputBSideOperatingMode4")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputBSideOperatingMode3")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputBSideOperatingMode2")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputBSideOperatingMode1")
                SetHelpText(_helpTopic)
            Case ("txtAnalogInputBSideOperatingMode0")
                SetHelpText(_helpTopic)
            Case ("txtAnalogOutputCHChange")
                SetHelpText(_helpTopic)
            Case ("txtAnalogOutputCHChangeOperatingMode3")
                SetHelpText(_helpTopic)
            Case ("txtAnalogOutputCHChangeOperatingMode2")
                SetHelpText(_helpTopic)
            Case ("txtAnalogOutputCHChangeOperatingMode1")
                SetHelpText(_helpTopic)
            Case ("txtAnalogOutputCHChangeOperatingMode0")
                SetHelpText(_helpTopic)
            Case ("txtAnalogOutpuCHRunOperatingMode3")
                SetHelpText(_helpTopic)
            Case ("txtAnalogOutpuCHRunOperatingMode2")
                SetHelpText(_helpTopic)
            Case ("txtAnalogOutpuCHRunOperatingMode1")
                SetHelpText(_helpTopic)
            Case ("txtAnalogOutpuCHRunOperatingMode0")
                SetHelpText(_helpTopic)
        End Select
    End Sub

    Private Sub SetHelpText(ByVal helpKey As String)
        ' Only the exact keys "Files.Help.Basic_Setup" and "Files.Help.Product_Help" produce
        ' "PDF"; any other key, including Nothing, gives "N/A".
        If (helpKey = "Files.Help.Basic_Setup") Or (helpKey = "Files.Help.Product_Help") Then
            txtHelp.Text = "PDF"
        Else
            txtHelp.Text = "N/A"
        End If
    End Sub

    ''' <summary>
    ''' The PDF is looked up in the process's current working directory, which may not be the
    ''' executable's folder. Process.Start on a file path opens it with whatever program is
    ''' associated with .pdf.
    ''' </summary>
    Private Sub OpenHelpDocument(ByVal sender As Object, ByVal e As EventArgs) Handles btnHelpPDF.Click
        Dim currentDirectory As String = System.Environment.CurrentDirectory
        If (System.IO.File.Exists(currentDirectory & "\help.pdf")) Then
            System.Diagnostics.Process.Start(currentDirectory & "\help.pdf")
        Else
            MessageBox.Show("Help file is not available in the specified location")
        End If
    End Sub

    ''' <summary>
    ''' Only acts when _connectState is 0, so further ConnectionEstablished events are ignored until
    ''' the icon sequence in UpdateConnectionImage has reset the state.
    ''' </summary>
    Private Sub HandlePlcCommEvent(ByVal sender As Object, ByVal e As MfgControl.AdvancedHMI.Drivers.Common.PlcComEventArgs) Handles ModbusRTU.ConnectionEstablished
        If _connectState = 0 Then
            _connectionState = "Read"
            _connectState = 1
        End If
    End Sub

    ''' <summary>
    ''' Each tick advances the icon animation. With "Read" and _connectState 1, the first tick shows
    ''' Connect. The second tick shows BitmapResource10 and resets the counter, and it switches to
    ''' "Write" with _reconnectPending 1. The next tick then shows BitmapResource10 again and clears
    ''' the pending flag, so Connect stays visible for about one timer interval.
    ''' </summary>
    Private Sub UpdateConnectionImage(ByVal sender As Object, ByVal e As EventArgs) Handles ConnectionTimer.Tick

        If _connectionState = "Read" Then
            If _connectState = 1 Then
                ' Counts ticks since the connection was seen. It is reset to 0 on the second tick,
                ' so it only ever reaches 1 or 2 here.
                _connectAttempts = _connectAttempts + 1
                If (_connectAttempts = 1) Then
                    imgConnect.Image = ImageResources.Connect
                ElseIf (_connectAttempts = 2) Then
                    imgConnect.Image = ImageResources.BitmapResource10()
                    _connectAttempts = 0
                    _connectState = 0
                    _connectionState = "Write"
                    _reconnectPending = 1
                    Exit Sub
                End If
            End If
        ElseIf _connectionState = "Write" Then
            ' Clears _connectState as well, which lets the next ConnectionEstablished event start
            ' the sequence again.
            If _reconnectPending = 1 Then
                imgConnect.Image = ImageResources.BitmapResource10()
                _reconnectPending = 0
                _connectState = 0
                Exit Sub
            End If
        End If
    End Sub
    ''' <summary>
    ''' Path is joined to LogFileName without a separator, so one of them must supply the backslash.
    ''' </summary>
    Public Sub GenerateLogFile(ByVal Path As String)

        If (Not System.IO.Directory.Exists(Path)) Then
            System.IO.Directory.CreateDirectory(Path)
        End If

        ' File.Create empties any existing log of that name. Disposing the returned stream at once
        ' releases the handle so WriteLogText can reopen the file.
        System.IO.File.Create(Path & LogFileName).Dispose()
    End Sub
    Public Sub WriteLogText(ByVal Path As String, ByVal value As String)

        ' Must run before the write so the line carries the current time, not the time of the
        ' previous log entry.
        GetTimeAndDate()
        ' Append mode adds to the end of the file and creates it if it is missing, so
        ' GenerateLogFile is not required before the first write.
        Dim LogWriter As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Path & LogFileName, True)
        LogWriter.WriteLine(_startTimeText & value)
        LogWriter.Close()
        Splash.timer = 0


    End Sub
    Public Sub GetTimeAndDate()
        ' hh is a 12-hour clock with tt giving AM/PM, followed by day/month/year. The leading
        ' space and trailing " : " let the message follow directly.
        _startTimeText = DateTime.Now.ToString(" hh:mm:ss,tt.dd/MM/yyyy : ")
    End Sub

    Private Sub LogAddressValue(ByRef address As String, ByRef value As String)

        Dim WriteText As String

        WriteText = "SUCCESS" & Chr(9) & "Data Write from " & _currentTabKey & " to"
        ' The address is treated as a 4xxxx register number and turned into a zero-based offset.
        ' For example, "40011" becomes 10. A non-numeric address makes Convert.ToInt32 throw, and
        ' then nothing is logged.
        WriteText = WriteText & (Convert.ToInt32(address) - 40001).ToString & Chr(9) & " Value " & value

        WriteLogText(_logSource, WriteText)
    End Sub
    Private Sub OnKeyboardInputClosed(ByVal sender As Object, ByVal e As EventArgs) Handles txtMaximumDigitalInputs.EnterKeyPressed _
        , txtFrimwareVersion.EnterKeyPressed, txtCompactIEDModem.EnterKeyPressed, txtSettingsGroup.EnterKeyPressed _
        , txtPasswordLevel2.EnterKeyPressed, txtPasswordLevel1.EnterKeyPressed, txtMaximumDigitalOutputs.EnterKeyPressed _
        , txtMaximumAnalogInput.EnterKeyPressed, txtMaxAnalogOutOutsSettings.EnterKeyPressed, txtMaxAnalogOutOutsChannals.EnterKeyPressed _
        , txtLCDType.EnterKeyPressed, txtSystemFrequency.EnterKeyPressed, txtDefault.EnterKeyPressed, txtConfigurationReserved5.EnterKeyPressed _
        , txtConfigurationReserved4.EnterKeyPressed, txtConfigurationReserved3.EnterKeyPressed

        ' Set on every Enter press, even when the field is empty and nothing is logged.
        _lastStatus = "RTU"
        Dim input As AdvancedHMIControls.KeyboardInput = DirectCast(sender, AdvancedHMIControls.KeyboardInput)
        ' An empty field produces no log entry.
        If Not input.Text = "" Then
            Dim plcItemNumber As String
            Dim plcItemValue As String
            ' This PLC address is what LogAddressValue converts to a register offset, so it must
            ' be a numeric 4xxxx address.
            plcItemNumber = input.PLCAddressWriteValue.PLCAddress
            plcItemValue = input.Text
            LogAddressValue(plcItemNumber, plcItemValue)
            input.Text = plcItemValue
            input.PLCAddressWriteValue.PLCAddress = plcItemNumber
        End If
    End Sub

End Class
