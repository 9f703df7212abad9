' Shows help text for I/O mapping names, opens a help PDF from the working directory, tracks a
' Modbus TCP connection through a timer-driven status image, and appends timestamped lines to a
' log file. ConnectionEstablished sets the status and ConnectState, and each ConnectionTimer tick
' then advances that state. For logging, GenerateLogFile prepares the file, and WriteLogText
' refreshes LogTimestamp through GetTimeAndDate before each append.
Imports System.IO
Imports MfgControl.AdvancedHMI.Drivers.Common
Imports App.Images

Partial Public Class frmSetting_TCPIP
    Inherits Form

    Dim LogPath As String

    Public Sub SelectHelpLocalI_OMappingConfiguration(Name As String)
        ' Both groups pass HelpTopic, not Name, to SetHelpText, and a name in neither list leaves
        ' the help text unchanged.
        Select Case Name
            Case "RTD_TEMP1", "RTD_TEMP2", "RTD_TEMP3", "RTD_TEMP4", "RTD_TEMP5", "RTD_TEMP6", "RTD_TEMP7", "RTD_TEMP8",
                 "RTD_TEMP9", "RTD_TEMP10", "RTD_TEMP11", "RTD_TEMP12", "RTD_TEMP13", "RTD_TEMP14", "RTD_TEMP15", "RTD_TEMP16"
                SetHelpText(HelpTopic)
            Case "ANA_INPUT_SET", "ANA_INPUT_MES1", "ANA_INPUT_MES2", "ANA_INPUT_MES3", "ANA_INPUT_MES4", "ANA_INPUT_MES5",
                 "ANA_INPUT_MES6", "ANA_INPUT_MES7", "ANA_INPUT_MES8", "ANA_CC_VOLT1", "ANA_CC_VOLT2", "ANA_CC_VOLT3",
                 "ANA_CC_VOLT4", "ANA_CC_VOLT5", "ANA_CC_VOLT6", "ANA_CC_VOLT7", "ANA_CC_VOLT8"
                SetHelpText(HelpTopic)

        End Select
    End Sub

    Private Sub SetHelpText(e As String)
        ' Or evaluates both ComboValue calls even when the first comparison already matches.
        If e = ComboValue(199, FIX_2hUjf5LAE) Or e = ComboValue(201, FIX_2hUjf5LAE) Then
            txtHelp.Text = FIX_y0ZHSaBsh
        Else
            txtHelp.Text = FIX_GO32hetV
        End If
    End Sub


    Private Sub OpenHelpFile(sender As Object, e As EventArgs) Handles btnHelpPDF.Click
        Dim PDFpath As String = Environment.CurrentDirectory
        If File.Exists(PDFpath & FIX_6eEXOtDadV) Then
            System.Diagnostics.Process.Start(PDFpath & FIX_6eEXOtDadV)
        Else
            MessageBox.Show(FIX_dvLXXbC2qSY)
        End If
    End Sub

    Private Sub OnPlcConnected(sender As Object, e As PlcComEventArgs) Handles ModbusTCP_IP.ConnectionEstablished
        ' ConnectState works as a latch, so repeated ConnectionEstablished events during a running
        ' cycle do not restart it.
        If ConnectState = 0 Then
            ConnectStatus = FIX_xkLMCvI6h42VCsk
            ConnectState = 1
        End If
    End Sub

    Private Sub OnConnectTimerTick(sender As Object, e As EventArgs) Handles ConnectionTimer.Tick

        If ConnectStatus = FIX_xkLMCvI6h42VCsk Then
            If ConnectState = 1 Then
                ' For example, the first tick sets ConnectAttempts to 1 and shows the connect
                ' image. The second tick sets it to 2, resets both counters and switches the
                ' status.
                ConnectAttempts += 1
                If ConnectAttempts = 1 Then
                    imgConnect.Image = ImageResources.Connect
                ElseIf ConnectAttempts = 2 Then
                    imgConnect.Image = ImageResources.BitmapResource10()
                    ConnectAttempts = 0
                    ConnectState = 0
                    ConnectStatus = FIX_fasHPGipAVNP
                    RetryPending = 1
                End If
            End If
        ElseIf ConnectStatus = FIX_fasHPGipAVNP Then
            ' RetryPending makes only the first tick after the status switch act, and later ticks
            ' do nothing.
            If RetryPending = 1 Then
                imgConnect.Image = ImageResources.BitmapResource10()
                RetryPending = 0
                ConnectState = 0
            End If
        End If

    End Sub

    Public Sub GenerateLogFile(ByVal Path As String)
        If Not Directory.Exists(Path) Then
            Directory.CreateDirectory(Path)
        End If
        ' File.Create empties an existing file, and Dispose releases the handle so WriteLogText
        ' can open it afterwards.
        File.Create(Path & LogFileName).Dispose()
    End Sub

    Public Sub WriteLogText(ByVal Path As String, ByVal value As String)
        Call GetTimeAndDate()
        Dim writer As System.IO.StreamWriter
        ' True opens for appending, and Path is joined to LogFileName directly, so Path must
        ' already end in a separator.
        writer = My.Computer.FileSystem.OpenTextFileWriter((Path & LogFileName), True)
        writer.WriteLine(LogTimestamp & value)
        writer.Close()
        My.Forms.Splash.timer = 0
    End Sub

    Public Sub GetTimeAndDate()
        LogTimestamp = DateTime.Now.ToString(FIX_rxqjV4O1)
    End Sub

    Private Sub LogModbusAddress(ByRef p_Address As String, ByRef p_Value As String)
        Dim log_value As String

        log_value = FIX_T9og07dGkb4 & ConnectionName & FIX_dqgeCCGWMEx
        ' Subtracting 40001 turns a holding-register style address into a zero-based offset, so
        ' "40010" logs as 9. A non-numeric address makes Convert.ToInt32 throw.
        Call WriteLogText(LogPath, log_value & (Convert.ToInt32(p_Address) - 40001).ToString & FIX_AmomcqCpeFanfePl & p_Value)


    End Sub


End Class
