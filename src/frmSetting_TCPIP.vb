' Holds the state for a TCP/IP settings form. Field initializers copy text and values from the
' main and splash forms once, when an instance is constructed, so later changes on those forms are
' not seen here. Two lookup tables give, for each of 16 bit positions, a mask that isolates that
' bit and a mask that clears it. Disposal releases the components container before the base form.
Imports System.IO

Partial Public Class frmSetting_TCPIP
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Read during construction through My.Forms, which creates the main form's default instance if
    ''' it does not exist yet.
    ''' </summary>
    Dim _ipAddress As String = My.Forms.MainForm.txtIP.Text
    ''' <summary>
    ''' The timestamp is fixed when the form is built, not when each log line is written.
    ''' </summary>
    Dim LogTimestamp As String = Date.Now.ToString("$Lang[3308]")


    Public LogFileName As String = My.Forms.Splash.LogFileName
    Dim _connectionType As String = My.Forms.MainForm.lblId.Text
    Dim _passwordLevel2 As String = My.Forms.MainForm.lbPasswordLevel2.Text
    Dim _settingPasswordTime As String = My.Forms.MainForm.TimeOfPassWordForSetting
    Dim _expectedCode As String = "$Lang[30526]"
    Dim _settingText2 As String = "$Lang[3136]"
    Dim ConnectionName As String = "$Lang[30538]"
    Dim _currentPage As String = "$Lang[30538]"

    Dim _pendingInput As String = ""

    Dim _maxDigitCount As Integer = 7

    Dim _inputValues As New List(Of Integer)
    Dim _allowedValues As New List(Of Integer)
    Dim _registerAddress1 As Integer = 40086
    Dim _registerAddress2 As Integer = 40125
    Dim _registerAddress3 As Integer = 400164
    Dim _pageStride As Integer = 7
    Dim _pageStride2 As Integer = 7

    Dim AddressList As New List(Of Integer)
    Dim ChannelIds As New List(Of Integer)

    Dim _startIndex As Integer = 0
    Dim _lastRegisterValue As Integer = 0
    Dim ActiveIndex As Integer = 0

    Dim GroupIndex As Integer = 1
    Dim _currentSlot As Integer = 2
    Dim _index3 As Integer = 3
    Dim _rowIndex As Integer = 4
    Dim _index5 As Integer = 5
    Dim GroupIndex2 As Integer = 6
    ''' <summary>
    ''' Entry n equals 2^n, so index 3 gives 8; combined with And it isolates bit n of a 16-bit
    ''' word.
    ''' </summary>
    Dim _defaultValues() As Integer =
        {1, 2, 4, 8, 16, 32, 64, 128, 256, 512, 1024, 2048, 4096, 8192, 16384, 32768}
    ''' <summary>
    ''' Entry n equals 65535 minus 2^n, so index 2 gives 65531; combined with And it clears only bit
    ''' n.
    ''' </summary>
    Dim _onValues() As Integer =
            {65534, 65533, 65531, 65527, 65519, 65503, 65471, 65407,
             65279, 65023, 64511, 63487, 61439, 57343, 49151, 32767}

    Dim _expectedText As String = "$Lang[30582]"
    Dim _bitStatus As String = "$Lang[30596]"
    Dim _aiScalingSelectedText As String = "$Lang[30606]"

    Dim _labelText4 As String = "$Lang[12548]"

    Dim RetryPending As Integer = 0
    Dim ConnectAttempts As Integer = 0
    Dim ConnectState As Integer = 0
    Dim ConnectStatus As String = ""
    ''' <summary>
    ''' This path is relative to the process working directory at construction, which may differ
    ''' from the executable's folder.
    ''' </summary>
    Dim _logFolderPath As String = Directory.GetCurrentDirectory() & "$Lang[7042]"
    Dim _statusMessage As String = "$Lang[30612]"
    Dim _backupFolderName As String = "$Lang[194480]"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base form is still disposed if disposing the container throws.
        Try
            ' Managed components are released only on explicit disposal, not when disposing is
            ' False.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
