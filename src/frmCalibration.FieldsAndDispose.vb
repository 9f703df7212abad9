' Holds the calibration form's shared state and its disposal. Counters, lists, units and paths are
' set when the form is built, and Dispose releases the designer's components before the base
' form's cleanup.
Imports System.Globalization
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Controls

Partial Public Class frmCalibration
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#Region "AdvancedHMI Communications"
    Public CloseMe As String = "NoClose"
    Dim StartTimeText As String = DateTime.Now.ToString("")
    ''' <summary>
    ''' Field initializers run before the constructor body, so values from Splash and MainForm are
    ''' read once, before InitializeComponent, and later changes there are not seen.
    ''' </summary>
    Public LogFileName As String = My.Forms.Splash.LogFileName
#End Region

#Region "Classwide Field Declarations"

    Dim SampleIndex As Integer = 0
    Dim ErrorText As String = ""
    Dim PrimaryUnit As String = ""
    Dim SecondaryUnit As String = ""
    Dim Tolerance As Double = 0.094
    Dim _statusText As String = ""
    Dim Notes As String = ""
    Dim _connectionType As String = My.Forms.MainForm.TypeOfConnection
    Dim AppVersion As String = My.Forms.Splash.Version
    Dim CapturedValues As List(Of String) = New List(Of String)
    Dim CaptureCount As Integer = 0
    Dim RetryCount As Integer = 0
    Dim ErrorList As List(Of String) = New List(Of String)
    Dim PassCount As Integer = 0
    Dim FailCount As Integer = 0
    Dim WarningList As List(Of String) = New List(Of String)
    ''' <summary>
    ''' InvariantCulture is read-only, so cloning it gives an invariant culture whose settings can
    ''' be changed.
    ''' </summary>
    Dim _culture As CultureInfo = CType(CultureInfo.InvariantCulture.Clone(), CultureInfo)
    Dim StepIndex As Integer = 0
    Dim ChannelIndex As Integer = 0
    Dim RetryLimit As Integer = 0
    Dim ModelName As String = ""
    'Used to write files to the proper directory
    Dim CSVFilePath As String = System.IO.Directory.GetCurrentDirectory() & ""
    Dim Units As String = ""

#End Region

#End Region
#Region "Form Subroutines"

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is false, only the base form's cleanup runs.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' Because this sits in Finally, base disposal still runs if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

End Class
