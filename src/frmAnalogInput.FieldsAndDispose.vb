' Holds the state of an analog-input form: counters, paths, per-channel string buffers and result
' file names, some copied from the splash and main forms when the form is built. The constructor
' runs the designer setup, and Dispose releases the designer components before the base form.
Imports System.Management
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Controls
Imports System.IO.Ports
Imports System.ComponentModel

Partial Public Class frmAnalogInput
    Inherits System.Windows.Forms.Form

    Private _buttonCount As Integer = 27
    Private _messageLog As List(Of String) = New List(Of String)
    Private _currentPage As Integer = 1
    ''' <summary>
    ''' Current local time in the culture's general pattern, fixed when the form is created.
    ''' </summary>
    Private _deviceAddress As String = DateTime.Now.ToString("G")
    Public LogFileName As String = My.Forms.Splash.LogFileName
    Private _connectionType As String = My.Forms.MainForm.TypeOfConnection
    ''' <summary>
    ''' Read once at construction; Convert.ToInt32 throws if the main form's label text is not an
    ''' integer, so the form cannot be created then.
    ''' </summary>
    Private _addressCount As Integer = Convert.ToInt32(My.Forms.MainForm.lblAI.Text)
    Private _appVersion As String = My.Forms.Splash.Version
    Private _connectionState As Integer = 0
    Private _retryCount As Integer = 0
    Private _connectStep As Integer = 0
    Private _connectionStatus As String = ""
    ''' <summary>
    ''' Both paths are rooted at the working directory as it is at construction and do not follow
    ''' later changes.
    ''' </summary>
    Private _inputFilePath As String = System.IO.Directory.GetCurrentDirectory() & StringTable.GetString(7042)
    Private _dataFolder As String = System.IO.Directory.GetCurrentDirectory() & "\Firmware.txt"
    Private _dataFileName As String = "512"
    ''' <summary>
    ''' An upper bound of 1296 gives 1297 slots, indices 0 to 1296, all Nothing until filled.
    ''' </summary>
    Private _channelValues As String() = New String(1296) {}
    Private _channelNames As String() = New String(1296) {}
    Private _channelLabels As String() = New String(1296) {}
    Private _defaultValues As String() = New String() {"OutputResults_Waiting_28.2.1_calibration.csv", "OutputResults_Waiting_21.2.4_high_speed_serial.csv", "OutputResults_Waiting_5.3.4_analog_communication_and_calibration.csv", "OutputResults_Waiting_6.3.4_analog_communication_and_calibration.csv", "OutputResults_Waiting_5.3.3_analog_set_point.csv", "OutputResults_Waiting_6.3.3_analog_set_point.csv", "OutputResults_Waiting_7.3.3_analog_set_point.csv", "OutputResults_Waiting_8.3.3_analog_set_point.csv", "OutputResults_Waiting_9.3.3_analog_set_point.csv ", "OutputResults_Waiting_10.3.3_analog_set_point.csv", "OutputResults_Waiting_11.3.3_analog_set_point.csv", "OutputResults_Waiting_12.3.3_analog_set_point.csv", "OutputResults_Waiting_13.3.3_analog_set_point.csv", "OutputResults_Waiting_14.3.3_analog_set_point.csv", "OutputResults_Waiting_15.3.3_analog_set_point.csv"}

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Finally makes the base form dispose even if releasing components throws; components are
    ''' released only when disposing is True.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
