' Holds the state of a serial settings form. When the form is constructed, its field initializers
' read the log file name, operator id, password-level text and password time from the Splash and
' MainForm instances, and the expected password from application settings. Alongside these sit
' integer address bases, lists, counters, status strings and two 16-entry bit tables. GetModbusRtu
' returns the form's ModbusRTU member to callers.
Imports MfgControl.AdvancedHMI.Drivers

Partial Public Class frmSetting_Serial
    Inherits System.Windows.Forms.Form

    Dim _startTimeText As String = Now.ToString("MM/dd/yyyy")

    ''' <summary>
    ''' Field initializers run before InitializeComponent in Sub New, so these default form
    ''' instances are read at construction.
    ''' </summary>
    Public LogFileName As String = My.Forms.Splash.LogFileName
    Dim sOperator As String = My.Forms.MainForm.lblId.Text
    Dim sPasswordLevel2 As String = My.Forms.MainForm.lbPasswordLevel2.Text
    Dim _settingPasswordTime As String = My.Forms.MainForm.TimeOfPassWordForSetting
    Dim _expectedPassword As String = My.Settings.SerialSettingsPanelPassword
    Dim _lookupTextB As String = "X"
    Dim _currentTabKey As String = ""
    Dim _lookupTextD As String = ""
    Dim _selectedButtonText As String = ""

    Dim iWordLen As Integer = 7

    Dim _enValues As New List(Of Integer)
    Dim _invValues As New List(Of Integer)
    Dim _diBaseFirst As Integer = 40086
    Dim _diBaseSecond As Integer = 40125
    Dim _aiBaseIndex As Integer = 400164
    Dim _addressesPerPage As Integer = 7
    Dim _addressCount As Integer = 7
    Dim _channelAddresses As New List(Of Integer)
    Dim _channelCodes As New List(Of Integer)

    Dim iCurrentRegisterIndex As Integer = 0
    Dim _currentValue As Integer = 0
    Dim _currentIndex2 As Integer = 0
    Dim _currentPageIndex As Integer = 1
    Dim _secondChannelIndex As Integer = 2
    Dim _selectedChannel As Integer = 3
    Dim _currentIndex As Integer = 4
    Dim CurrentSlot As Integer = 5
    Dim ActiveIndex As Integer = 6

    ''' <summary>
    ''' Entry i is 2 to the power i, the mask that sets bit i of a 16-bit word; index 3 gives 8.
    ''' </summary>
    Dim LowValues As Integer() = {1, 2, 4, 8, 16, 32, 64, 128, 256, 512, 1024, 2048, 4096, 8192, 16384, 32768}
    ''' <summary>
    ''' Entry i is 65535 minus LowValues(i), the mask that clears bit i; index 0 gives 65534.
    ''' </summary>
    Dim HighValues As Integer() = {65534, 65533, 65531, 65527, 65519, 65503, 65471, 65407, 65279, 65023, 64511, 63487, 61439, 57343, 49151, 32767}

    Dim _expectedText As String = ""
    Dim _promptTextB As String = ""
    Dim _promptTextC As String = ""
    Dim _promptTextD As String = ""

    Dim _reconnectPending As Integer = 0
    Dim _connectAttempts As Integer = 0
    Dim _connectState As Integer = 0
    Dim _connectionState As String = ""
    Dim _logSource As String = IO.Directory.GetCurrentDirectory() & ""
    Dim _lastStatus As String = ""

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only on an explicit dispose and only when the designer
            ' created one.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' Placing this in Finally makes the base form dispose even if component disposal
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend Function GetModbusRtu() As AdvancedHMIDrivers.ModbusRTUCom
        Return ModbusRTU
    End Function

End Class
