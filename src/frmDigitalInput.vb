' Declares part of a Windows Forms window: the designer-held controls (labels, text boxes,
' buttons, panels, pictures, a combo box), a scan timer and a Modbus TCP driver. It also holds
' private state for paging, mode, a polling thread and text fields. Friend accessor functions hand
' the Modbus RTU and TCP drivers and two timers to other code in the same assembly, which can then
' reach them without touching the fields directly.
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmDigitalInput
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each field is declared WithEvents, so Handles clauses elsewhere in the class bind to
    ''' whichever object the field currently holds. Assigning a new object to a field moves those
    ''' handlers to it.
    ''' </summary>
    Friend WithEvents BackToHomeButton As FormChangeButton
    Friend WithEvents BackToHomeButton1 As FormChangeButton
    Friend WithEvents NumberOfPageLabel As System.Windows.Forms.Label
    Friend WithEvents PageLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers may update these
    ''' controls directly without marshalling.
    ''' </summary>
    Friend WithEvents ScanTimer As System.Windows.Forms.Timer
    Friend WithEvents ModbusTcp As AdvancedHMIDrivers.ModbusTCPCom
    Friend WithEvents InputLabelPrimary As System.Windows.Forms.Label
    Friend WithEvents PrimaryInputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents InputLabelSecondary As System.Windows.Forms.Label
    Friend WithEvents SecondaryInputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents IconPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents InputLabelTertiary As System.Windows.Forms.Label
    Friend WithEvents TertiaryInputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LeftPanel As System.Windows.Forms.Panel
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents InputLabelQuaternary As System.Windows.Forms.Label
    Friend WithEvents QuaternaryInputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuinaryInputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TimeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents Button122 As System.Windows.Forms.Button
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents imgConnect As System.Windows.Forms.PictureBox
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents FormChangeButton1 As FormChangeButton
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox

    Private _hasActivated As Boolean
    Public SetingOrMainForm As String

    Private _startAddress As Integer

    Private _pageTotal As Integer

    Private _currentMode As String
    ''' <summary>
    ''' Unlike the Windows Forms timers, a Thread runs its work off the UI thread. Code it runs must
    ''' use Invoke or BeginInvoke before touching any control on this form. The Imports
    ''' System.Threading above exists for this type.
    ''' </summary>
    Private _pollingThread As Thread

    Private _addressText As String
    Private _nameText As String
    Private _valueText As String
    Private _unitText As String
    Private _typeText As String
    Private _fileName As String
    ''' <summary>
    ''' The array stays Nothing until something assigns it, so code reading it must handle that
    ''' case.
    ''' </summary>
    Private SavedLines() As String

    ' The drivers and the timers InitializeComponent creates, on the fields that hold them; the
    ' timer the code starts and stops as its background worker is ConnectionTimer.
    Friend Function GetModbusRtu() As AdvancedHMIDrivers.ModbusRTUCom
        Return ModbusRTU
    End Function
    ''' <summary>
    ''' Returns a reference to the form's own driver object, so property changes a caller makes
    ''' apply to the instance whose events this form handles.
    ''' </summary>
    Friend Function GetModbusTcp() As AdvancedHMIDrivers.ModbusTCPCom
        Return ModbusTcp
    End Function
    Friend Function GetScanTimer() As System.Windows.Forms.Timer
        Return ScanTimer
    End Function
    ''' <summary>
    ''' Despite its name, this returns a System.Windows.Forms.Timer. Callers therefore control it
    ''' through Start, Stop, Interval and Tick.
    ''' </summary>
    Friend Function GetBackgroundWorker() As System.Windows.Forms.Timer
        Return ConnectionTimer
    End Function

End Class
