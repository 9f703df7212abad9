' Declares the controls, connection settings and background-thread field of a Windows Forms form,
' and gives Friend access to its serial and TCP Modbus drivers and its two timers. Each driver and
' timer lives in one field. Its getter, its read-only property and its setter all use that same
' field, so a value set through one is what the others return.
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmDigitalInputLight
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being WithEvents, these fields let Handles clauses bind control events, and the handlers
    ''' follow whatever object the field currently holds.
    ''' </summary>
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1013 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel14 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1014 As System.Windows.Forms.Panel
    Friend WithEvents BasicLabel15 As AdvancedHMIControls.BasicLabel
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents Panel54 As System.Windows.Forms.Panel
    Friend WithEvents lblPage As System.Windows.Forms.Label
    Friend WithEvents lblNumberOfPage As System.Windows.Forms.Label
    Friend WithEvents ConnectionTimer As System.Windows.Forms.Timer
    Friend WithEvents TimerForScan As System.Windows.Forms.Timer

    Dim _hasLoaded As Boolean
    ''' <summary>
    ''' This is the only Public field, so code outside the assembly can set it as well.
    ''' </summary>
    Public SetingOrMainForm As String
    ''' <summary>
    ''' System.Threading is imported for this Thread field.
    ''' </summary>
    Dim _workerThread As Thread
    Dim _logDirectory As String
    Dim _ipAddress As String
    Dim _portName As String
    Dim _deviceName As String
    Dim _tagName As String
    ''' <summary>
    ''' These Integer fields start at 0 until assigned.
    ''' </summary>
    Dim _stationId As Integer
    Dim _lowWord As Integer
    Dim _highWord As Integer

    ' The drivers and the timers InitializeComponent creates, on the fields that hold them; the code
    ' calls the serial driver Modbus or GetModbusDriver2, the TCP one ModbusTCP or GetModbusDriver.
    Friend Sub SetModbusDriver(value As AdvancedHMIDrivers.ModbusRTUCom)
        ' The argument's static type picks the overload. A bare Nothing matches both overloads, so
        ' it needs a cast to choose one.
        ModbusRTU = value
    End Sub
    Friend Sub SetModbusDriver(value As AdvancedHMIDrivers.ModbusTCPCom)
        ModbusTCP_IP = value
    End Sub
    ''' <summary>
    ''' Returns the same object as the Modbus property, read fresh from the field, so it reflects
    ''' the latest SetModbusDriver call.
    ''' </summary>
    Friend Function GetModbusDriver2() As AdvancedHMIDrivers.ModbusRTUCom
        Return ModbusRTU
    End Function
    Friend Function GetModbusDriver() As AdvancedHMIDrivers.ModbusTCPCom
        Return ModbusTCP_IP
    End Function
    Friend ReadOnly Property Modbus As AdvancedHMIDrivers.ModbusRTUCom
        Get
            Return ModbusRTU
        End Get
    End Property
    Friend ReadOnly Property ModbusTCP As AdvancedHMIDrivers.ModbusTCPCom
        Get
            Return ModbusTCP_IP
        End Get
    End Property
    ''' <summary>
    ''' Assigning a WithEvents field detaches its Handles-bound handlers from the old timer and
    ''' attaches them to the new one.
    ''' </summary>
    Friend Sub SetConnectionTimer(value As System.Windows.Forms.Timer)
        ConnectionTimer = value
    End Sub
    Friend Function GetConnectionTimer() As System.Windows.Forms.Timer
        Return ConnectionTimer
    End Function
    ''' <summary>
    ''' As with the connection timer, the scan timer's Handles-bound handlers move to the new Timer.
    ''' </summary>
    Friend Sub SetScanTimer(value As System.Windows.Forms.Timer)
        TimerForScan = value
    End Sub
    Friend Function GetScanTimer() As System.Windows.Forms.Timer
        Return TimerForScan
    End Function
End Class
