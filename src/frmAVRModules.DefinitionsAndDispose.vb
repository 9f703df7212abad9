' Declares the form-wide state of this Windows Forms partial class (serial settings, a MODBUS
' client, a serial port, and value lists and addresses), a constructor that builds the designer
' controls, and the standard dispose of designer components.
Imports System.Globalization
Imports System.IO.Ports

Partial Public Class frmAVRModules
    Inherits System.Windows.Forms.Form

#Region "Definitions"
    Public PortName As String = ""
    Public DataBits As String = ""
    Public BaudRate As String = ""
    Public Parity As String = ""
    Public StopBits As String = ""
    Public Version As String = "AVR1.2.04"
    ' Port Selection variables 
    Private _modbusClient As New SerialLine.MODBUS
    Private _serialPort As New SerialPort
    Private _dataFormat As String = ""
    Private _fc3Result As String = ""
    Private _labelText As String = ""
    Private _analogReadMode As String = ""
    Private _flag1 As Boolean = False
    ''' <summary>
    ''' Starts as an empty array rather than Nothing, so its Length is zero before any words are
    ''' stored.
    ''' </summary>
    Private _dataWords() As UInteger = New UInteger() {}
    Private _diValues As New List(Of String)
    Private _aiStartAddress As Integer = 0
    Private _items As New List(Of String)
    Private _aoStartAddress As Integer = 0
    ''' <summary>
    ''' The invariant culture is read-only, and Clone returns a writable copy that keeps
    ''' culture-independent formatting.
    ''' </summary>
    Private CI As CultureInfo = DirectCast(CultureInfo.InvariantCulture.Clone(), CultureInfo)
    Private _scanValues As New List(Of String)
    Private _diStartingAddress As Integer = 0
    Private _baseRegister As Integer = 0
    Private _intValue7 As Integer = 0
    Private _scanState As String = ""
    Private _ioValues As New List(Of String)
    Private _registerValues As New List(Of String)
    Private _analogValues As New List(Of String)
    Private _pmuValues As New List(Of String)
    Private _baseAddress As Integer = 0
    Private _addressOffset As Integer = 0
    Private _channelIndex As Integer = 0
    Private _calibrationState As String = ""
    Private _doValues As New List(Of String)
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes base disposal run even if disposing the components throws. Components
        ' are released only on an explicit Dispose, not from the finalizer.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
