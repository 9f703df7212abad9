' Declares the controls and drivers of an analog-input form. It holds sixteen DigitalPanelMeter
' displays with the panels, text boxes and labels around them, a Modbus TCP driver, two Windows
' Forms timers and a combo box. The getter and setter pairs let other code read or swap the Modbus
' drivers and the timers through the fields that hold them. DefineVisibility forwards a page
' number to SetplTabel unchanged.
Imports AdvancedHMIDrivers
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmAnalogInput
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The meters are numbered 1 to 16 with no gaps, but number 9 is declared further down beside
    ''' Panel4, TextBox9 and Label9 rather than in this block.
    ''' </summary>
    Friend WithEvents DigitalPanelMeter16 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter15 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter14 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter13 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter12 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter11 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter10 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter8 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter7 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter6 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter5 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter4 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter3 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter2 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter1 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel408 As System.Windows.Forms.Panel
    Friend WithEvents Panel407 As System.Windows.Forms.Panel
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel406 As System.Windows.Forms.Panel
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel405 As System.Windows.Forms.Panel
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel404 As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel402 As System.Windows.Forms.Panel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel403 As System.Windows.Forms.Panel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel415 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Panel414 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Panel413 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Panel412 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Panel411 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Panel410 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Panel409 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents FormChangeButton1 As FormChangeButton
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents imgConnect As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents DigitalPanelMeter9 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents, so any handler written with a Handles clause on this field follows
    ''' whichever instance the field holds, including one stored through SetModbusTcp.
    ''' </summary>
    Friend WithEvents ModbusTCP_IP As AdvancedHMIDrivers.ModbusTCPCom
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the thread that owns the form, so Tick handlers
    ''' on this timer and TimerForScan can touch the controls directly.
    ''' </summary>
    Friend WithEvents ConnectionTimer As System.Windows.Forms.Timer
    Friend WithEvents Panel5 As Panel
    Friend WithEvents TimerForScan As System.Windows.Forms.Timer
    Friend WithEvents Label29 As Label
    Friend WithEvents cmbTime As ComboBox

    Dim isASMDConverter As Boolean
    ''' <summary>
    ''' Windows Forms controls may only be touched from the thread that created them, so code
    ''' running on this thread must reach the meters and text boxes through Invoke or BeginInvoke.
    ''' </summary>
    Dim _workerThread As Thread
    ''' <summary>
    ''' Unlike the Dim fields around it, which are private, this field is public and can be read or
    ''' written by any code holding the form.
    ''' </summary>
    Public SetingOrMainForm As String

    Dim _channelIndex As Integer
    Dim _connectionMode As String
    Dim _logMessage As String

    ' The drivers and timers InitializeComponent creates, on the fields that hold them.
    Friend Sub SetModbusRtuDriver(value As AdvancedHMIDrivers.ModbusRTUCom)
        ' Only the reference is replaced, and the driver it held before is neither closed nor
        ' disposed here.
        ModbusRTU = value
    End Sub
    Friend Function GetModbusRtuDriver() As AdvancedHMIDrivers.ModbusRTUCom
        Return ModbusRTU
    End Function
    ''' <summary>
    ''' Because ModbusTCP_IP is WithEvents, this assignment detaches Handles-clause handlers from
    ''' the old driver and attaches them to the new one. Passing Nothing leaves those handlers
    ''' attached to no instance.
    ''' </summary>
    Friend Sub SetModbusTcp(value As AdvancedHMIDrivers.ModbusTCPCom)
        ModbusTCP_IP = value
    End Sub
    Friend Function GetModbusTcp() As AdvancedHMIDrivers.ModbusTCPCom
        Return ModbusTCP_IP
    End Function
    ''' <summary>
    ''' Swapping the timer moves its Handles-clause Tick handlers to the new instance. The new
    ''' instance keeps its own Interval and Enabled values, so a stopped timer passed in stays
    ''' stopped.
    ''' </summary>
    Friend Sub SetConnectionTimer(value As System.Windows.Forms.Timer)
        ConnectionTimer = value
    End Sub
    Friend Function GetConnectionTimer() As System.Windows.Forms.Timer
        Return ConnectionTimer
    End Function
    ''' <summary>
    ''' Same rewiring as SetConnectionTimer, applied to the scan timer's Tick handlers.
    ''' </summary>
    Friend Sub SetTimerForScan(value As System.Windows.Forms.Timer)
        TimerForScan = value
    End Sub
    Friend Function GetTimerForScan() As System.Windows.Forms.Timer
        Return TimerForScan
    End Function
    ' SetPageFromName's name for SetplTabel (.6.vb), which shows a page's panels and channel numbers.
    Private Sub DefineVisibility(page As Integer)
        ' No range check is made here, so whatever page the caller passes reaches SetplTabel
        ' exactly as given.
        SetplTabel(page)
    End Sub
End Class
