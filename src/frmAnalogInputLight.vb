Imports System.Threading

#Region "frmAnalogInputLight class"
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAnalogInputLight
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

#Region "Private Variables"
    ''' <summary>
    ''' This is False until set, so anything that checks it before loading finishes sees the form as
    ''' not ready.
    ''' </summary>
    Private _initialized As Boolean

    ''' <summary>
    ''' Code running on this thread must not touch the form's controls directly and has to marshal
    ''' updates back to the UI thread with Invoke or BeginInvoke.
    ''' </summary>
    Private _workerThread As Thread

    ' Public Form Level Variables
    Public SetingOrMainForm As String ' Used to know if this form was accessed via the Settings Menu

    Private _deviceAddress As String
    Private _unitLabel As String
    Private _portName As String
    Private _scaleText As String
    Private _ipAddress As String

    Private _activeDriverKey As String
    Private _minValue As Integer

#End Region

#Region "Paths"

#End Region

#Region "Channel Texts"

#End Region

    ' The driver and the timer InitializeComponent creates, on the fields that hold them.
    Friend Sub SetModbusTcpIp(value As AdvancedHMIDrivers.ModbusTCPCom)
        ModbusTCP_IP = value
    End Sub
    Friend Function GetModbusTcpIp() As AdvancedHMIDrivers.ModbusTCPCom
        Return ModbusTCP_IP
    End Function
    Friend Sub SetConnectionTimer(value As System.Windows.Forms.Timer)
        ConnectionTimer = value
    End Sub
    Friend Function GetConnectionTimer() As System.Windows.Forms.Timer
        Return ConnectionTimer
    End Function

    ''' <summary>The hidden strings .5.vb reads as Multilang.ResMngr.GetString("lngN"): StringTable.GetString(N).</summary>
    Friend Class Multilang
        Friend Class ResMngr
            Friend Shared Function GetString(key As String) As String
                Return StringTable.GetString(CInt(key.Substring(3)))
            End Function
        End Class
    End Class

End Class
#End Region 'frmAnalogInputLight class
