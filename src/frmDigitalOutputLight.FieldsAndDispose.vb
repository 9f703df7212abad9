' Holds the digital output light form's state and its cleanup. Several fields copy values from
' Splash and MainForm when the instance is constructed, so those must already be set before this
' form is created, and later changes there are not seen here. Dispose releases the designer
' components before the base form.
Imports System.IO

Partial Public Class frmDigitalOutputLight
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private _currentPage As Integer = 1
    ''' <summary>
    ''' Despite its name, this holds the time the form instance was constructed, formatted to
    ''' ten-thousandths of a second.
    ''' </summary>
    Private _loggedInUser As String = Date.Now.ToString("MM/dd/yyyy HH:mm:ss:ffff") '<Tracks time/date when error occured
    Public LogFileName As String = Splash.LogFileName                            '<Assures that each form writes to the same log file
    Private _selectedUsername As String = ""
    Private _errorMessage As String = ""
    Private _pageSize As Integer = 12
    ''' <summary>
    ''' Convert.ToInt32 throws during construction if the label text is not a whole number.
    ''' </summary>
    Private _connectionCode As Integer = Convert.ToInt32(MainForm.lblDO.Text)
    Private _connectionType As String = MainForm.TypeOfConnection
    Private _appVersion As String = Splash.Version
    Private _outputCount As Integer = 0
    Private _retryCount As Integer = 0
    Private _outputIndex As Integer = 0
    Private _connectionStatus As String = ""
    Private _comPortName As String = Directory.GetCurrentDirectory & StringTable.GetString(7042)
    Private _dataFolder As String = Directory.GetCurrentDirectory & "\Configuration\TestSteps.ini"
    Private _connectionStatus2 As String = "DO_Light_Curtain"

    ''' <summary>
    ''' VB array bounds are inclusive, so each of these holds 181 entries, indexes 0 to 180.
    ''' </summary>
    Dim _fileValues(180) As String
    Dim _outputDescriptions(180) As String
    Dim _outputStates(180) As String
    ''' <summary>
    ''' Twelve channel names, the same count as _pageSize.
    ''' </summary>
    Dim _channelNames() As String = {"O:000", "O:001", "O:002", "O:003", "O:004", "O:005", "O:006", "O:007", "O:008", "O:009", "O:010", "O:011"}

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
            ' Being in Finally, the base form is disposed even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
