' Holds the analog input form's per-instance state and its disposal. Field initializers run before
' InitializeComponent and read the Splash and MainForm default instances, so those forms must
' already hold their values when this form is created.
Imports System.IO

Partial Public Class frmAnalogInputLight
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private ScanStep As Integer = 10
    Private BitWidth As Integer = 16
    Private StartTimeText As String = System.DateTime.Now.ToString("M_d_yyyy")
    Public LogFileName As String = My.Forms.Splash.LogFileName
    ''' <summary>
    ''' Convert.ToInt32 throws if the label text is not a whole number, so the label must hold a
    ''' count before this form is built.
    ''' </summary>
    Private AnalogInputCount As Integer = Convert.ToInt32(My.Forms.MainForm.lblAI.Text)
    Private ConnectionType As String = My.Forms.MainForm.TypeOfConnection
    Private AppVersion As String = My.Forms.Splash.Version
    Private SelectedIndices As New List(Of Integer)
    Private Multiplier As Integer = 1
    Private Divisor As Integer = 16
    Private ChannelStep As Integer = 1
    Private ErrorCount As Integer = 0
    Private RetryCount As Integer = 0
    Private SampleIndex As Integer = 0
    Private StatusText As String = ""
    ''' <summary>
    ''' Both paths come from the process's current directory, so changing the working directory
    ''' changes which files are read.
    ''' </summary>
    Private ConfigPath As String = Directory.GetCurrentDirectory() + StringTable.GetString(7042)
    Private DataPath As String = Directory.GetCurrentDirectory() + "\OperationsScreens\OperationsScreen_AI_16.xlsx"
    Private BackupPath As String = ""
    ''' <summary>
    ''' The number is the upper bound, so each array has 1297 slots, indices 0 to 1296.
    ''' </summary>
    Private ChannelNames(1296) As String
    Private ChannelUnits(1296) As String
    Private ChannelDescriptions(1296) As String
    Private ColumnHeaders As String() = {"", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""}

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
