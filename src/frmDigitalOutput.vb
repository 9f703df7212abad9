' A Windows Forms form that holds paging and connection state for digital outputs, with most
' fields seeded from mainForm, Splash and StringTable as the instance is built. The constructor
' lays out the controls, and InitializeComponent assigns the Modbus RTU and TCP drivers and the
' connection timer to fields that the accessor pairs read or replace. Dispose releases the
' component container before the base form.
Partial Public Class frmDigitalOutput
    Inherits System.Windows.Forms.Form

    Private _components As System.ComponentModel.IContainer
    Private SelectedPage As Integer = 1
    ''' <summary>
    ''' Formatted once, when the form is constructed, so it keeps that moment rather than the
    ''' current time.
    ''' </summary>
    Private TimeStamp As String = Date.Now.ToString(StringTable.GetString(3308))
    Public LogFileName As String = Splash.LogFileName
    Private _pendingValue As String = ""
    Private _statusMessage As String = ""
    Private ItemsPerPage As Integer = 12
    ''' <summary>
    ''' Convert.ToInt32 throws on non-numeric label text, and because field initializers run during
    ''' construction, such text stops the form from being created.
    ''' </summary>
    Private TotalItemCount As Integer = System.Convert.ToInt32(mainForm.lblDO.Text)
    Private _connectionType As String = mainForm.TypeOfConnection
    Private _appVersion As String = Splash.Version
    Private ReconnectPending As Integer = 0
    Private _retryCount As Integer = 0
    Private ConnectState As Integer = 0
    Private ConnectionStatus As String = ""
    Private _ipAddress As String = IO.Directory.GetCurrentDirectory() & StringTable.GetString(7042)
    Private _comPortName As String = IO.Directory.GetCurrentDirectory() & StringTable.GetString(7056)
    Private _defaultLabel As String = StringTable.GetString(25710)
    ''' <summary>
    ''' A bound of 180 gives 181 slots, indexes 0 through 180, in this and the next two arrays.
    ''' </summary>
    Private _outputNames(180) As String
    Private _outputValues(180) As String
    Private _fileLines(180) As String
    ''' <summary>
    ''' Twelve entries, the same count as ItemsPerPage.
    ''' </summary>
    Private _columnHeaders() As String = {StringTable.GetString(25728), StringTable.GetString(25764), StringTable.GetString(25800), StringTable.GetString(25836), StringTable.GetString(25872), StringTable.GetString(25908), StringTable.GetString(25944), StringTable.GetString(25980), StringTable.GetString(26016), StringTable.GetString(26052), StringTable.GetString(26088), StringTable.GetString(26126)}

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, the managed components are left alone.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' Runs in Finally, so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' The drivers and the timer InitializeComponent creates, on the fields that hold them.
    Friend Sub SetModbusRtuCom(value As AdvancedHMIDrivers.ModbusRTUCom)
        ModbusRTU = value
    End Sub
    Friend Function GetModbusRtuCom() As AdvancedHMIDrivers.ModbusRTUCom
        Return ModbusRTU
    End Function
    Friend Sub SetModbusTcp(value As AdvancedHMIDrivers.ModbusTCPCom)
        ModbusTCP_IP = value
    End Sub
    Friend Function GetModbusTcp() As AdvancedHMIDrivers.ModbusTCPCom
        Return ModbusTCP_IP
    End Function
    Friend Sub SetConnectionTimer(value As System.Windows.Forms.Timer)
        ConnectionTimer = value
    End Sub
    Friend Function GetConnectionTimer() As System.Windows.Forms.Timer
        Return ConnectionTimer
    End Function
    ' The hidden-string lookup under the name frmDigitalOutput.PagingAndMomentaryButtons.vb calls it by.
    Private Function Language_option(id As Integer) As String
        Return StringTable.GetString(id)
    End Function

End Class
