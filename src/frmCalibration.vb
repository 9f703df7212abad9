' Declares the calibration form's control fields and the private state its calibration code reads
' and writes, as one part of a partial form class. Controls sit in WithEvents fields, so handlers
' in the class can attach to them with Handles clauses. The two Modbus drivers are reached through
' accessors that return the field instances themselves. Per-channel gain, offset, endpoint and
' reading values are grouped in blocks of doubles with matching strings. All of them start at 0 or
' Nothing until code assigns them.
Imports System.Threading
Imports System.Globalization

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCalibration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for designer components that need disposal; it stays Nothing unless something
    ''' assigns it.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Designer-created labels and panels; WithEvents costs nothing when no handler attaches, and
    ''' lets one be added later with a Handles clause.
    ''' </summary>
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The value, offset and gain labels are display targets; their text is whatever code last
    ''' assigned, with no formatting applied here.
    ''' </summary>
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents lblOffset As System.Windows.Forms.Label
    Friend WithEvents lblGain As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents MainPanl As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Hold-max labels; the suffixes skip 8 and 9, so code that builds these names from a number
    ''' must not assume a gap-free range.
    ''' </summary>
    Friend WithEvents lblholdMaxValue5 As System.Windows.Forms.Label
    Friend WithEvents lblholdMaxValue6 As System.Windows.Forms.Label
    Friend WithEvents lblholdMaxValue7 As System.Windows.Forms.Label
    Friend WithEvents lblholdMaxValue3 As System.Windows.Forms.Label
    Friend WithEvents lblholdMaxValue4 As System.Windows.Forms.Label
    Friend WithEvents lblholdMaxValue1 As System.Windows.Forms.Label
    Friend WithEvents lblholdMaxValue2 As System.Windows.Forms.Label
    Friend WithEvents lblholdMaxValue11 As System.Windows.Forms.Label
    Friend WithEvents lblHoldMax As System.Windows.Forms.Label
    Friend WithEvents lblholdMaxValue12 As System.Windows.Forms.Label
    Friend WithEvents lblholdMaxValue13 As System.Windows.Forms.Label
    Friend WithEvents lblholdMaxValue14 As System.Windows.Forms.Label
    Friend WithEvents lblholdMaxValue10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Public, unlike most controls here, so code outside the form can start, stop or retune this
    ''' timer directly.
    ''' </summary>
    Public WithEvents Timer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Public serial Modbus driver; GetModbusRTU hands out this same field.
    ''' </summary>
    Public WithEvents ModbusRTU As AdvancedHMIDrivers.ModbusRTUCom
    Friend WithEvents btnResetGain As System.Windows.Forms.Button
    Friend WithEvents panlRatio As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' The CT and VT ratio pairs use AdvancedHMI controls: a BasicLabel to show a value and a
    ''' KeyboardInput to enter one.
    ''' </summary>
    Friend WithEvents lblCTRatio As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtCTRatio As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblVTRatio As AdvancedHMIControls.BasicLabel
    Friend WithEvents txtVTRatio As AdvancedHMIControls.KeyboardInput
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblId As AdvancedHMIControls.BasicLabel
    Friend WithEvents btnClear As System.Windows.Forms.Button
    ''' <summary>
    ''' Separate timers let gain/offset, DC offset and AI work tick at their own intervals; each one
    ''' raises Tick on the UI thread.
    ''' </summary>
    Friend WithEvents TimerForGainAndOffset As System.Windows.Forms.Timer
    Friend WithEvents TimerDCOffset As System.Windows.Forms.Timer
    Friend WithEvents TimerAI As System.Windows.Forms.Timer
    ''' <summary>
    ''' The radio button and check box pick device variants; because they are WithEvents, handlers
    ''' can react to CheckedChanged.
    ''' </summary>
    Friend WithEvents rbSR300p As System.Windows.Forms.RadioButton
    Friend WithEvents panlLBSSettings As System.Windows.Forms.Panel
    Friend WithEvents panlCheckBox As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxForSR300H As System.Windows.Forms.CheckBox
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents btnResetOffsetForLBS As System.Windows.Forms.Button
    Friend WithEvents btnResetGainForLBS As System.Windows.Forms.Button
    Friend WithEvents panlSource As System.Windows.Forms.Panel
    Friend WithEvents btnWriteGainForLBS As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' A plain TextBox, unlike the ratio inputs, so it gets no on-screen keyboard behaviour from
    ''' AdvancedHMI.
    ''' </summary>
    Friend WithEvents txtSource As System.Windows.Forms.TextBox
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label

#Region "Member Variables"
    ''' <summary>
    ''' False by default; a flag like this can keep work out until the form has actually appeared.
    ''' </summary>
    Private _formShown As Boolean

#End Region

#Region "Properties"
    ''' <summary>
    ''' Status and I/O text buffers; each is Nothing until assigned, so readers must allow for
    ''' Nothing.
    ''' </summary>
    Private _logMessage As String
    Private _secondLine As String
    Private _readText As String
    Private _writeText As String
    Private _portText As String
    ''' <summary>
    ''' Starts at 0, so any polling sequence driven by it begins at its first entry.
    ''' </summary>
    Private _pollIndex As Integer
    Private _channelText As String

    ''' <summary>
    ''' The three Thread references are Nothing until a thread is created; code that joins or checks
    ''' them must test for Nothing first.
    ''' </summary>
    Private _aiValuesThread As System.Threading.Thread

    Private _auxThread As System.Threading.Thread

    Private _displayThread As System.Threading.Thread

    ''' <summary>
    ''' Gain, offset and digital min/max for one channel, plus their display strings. The numeric
    ''' suffixes do not match across a block (gain 1, digital 0, text 1), so pair fields by block,
    ''' not by number.
    ''' </summary>
    Private _gainValue1 As Double
    Private _offsetValue1 As Double
    Private _digitalMin0 As Double
    Private _digitalMax0 As Double
    Private _gainText1 As String
    Private _offsetText1 As String

    ''' <summary>
    ''' Second block, with the same layout and the same mismatched suffixes (gain 3, digital 1, text
    ''' 2).
    ''' </summary>
    Private _gainValue3 As Double
    Private _offsetValue3 As Double
    Private _digitalMin1 As Double
    Private _digitalMax1 As Double
    Private _gainText2 As String
    Private _offsetText2 As String

    ''' <summary>
    ''' Third block, with gain 5, digital 2 and text 3.
    ''' </summary>
    Private _gainValue5 As Double
    Private _offsetValue5 As Double
    Private _digitalMin2 As Double
    Private _digitalMax2 As Double
    Private _gainText3 As String
    Private _offsetText3 As String

    ''' <summary>
    ''' Channels 3 to 7 each hold a pair of voltage endpoints, a pair of digital endpoints and two
    ''' label strings. Both pairs start at 0, so any ratio taken from them before assignment divides
    ''' zero by zero.
    ''' </summary>
    Private _channel3MinVoltage As Double
    Private _channel3MaxVoltage As Double
    Private _channel3MinDigital As Double
    Private _channel3MaxDigital As Double
    Private _channel3MinLabel As String
    Private _channel3MaxLabel As String

    Private _channel4MinVoltage As Double
    Private _channel4MaxVoltage As Double
    Private _channel4MinDigital As Double
    Private _channel4MaxDigital As Double
    Private _channel4MinLabel As String
    Private _channel4MaxLabel As String

    Private _channel5MinVoltage As Double
    Private _channel5MaxVoltage As Double
    Private _channel5MinDigital As Double
    Private _channel5MaxDigital As Double
    Private _channel5MinLabel As String
    Private _channel5MaxLabel As String

    Private _channel6MinVoltage As Double
    Private _channel6MaxVoltage As Double
    Private _channel6MinDigital As Double
    Private _channel6MaxDigital As Double
    Private _channel6MinLabel As String
    Private _channel6MaxLabel As String

    Private _channel7MinVoltage As Double
    Private _channel7MaxVoltage As Double
    Private _channel7MinDigital As Double
    Private _channel7MaxDigital As Double
    Private _channel7MinLabel As String
    Private _channel7MaxLabel As String

    ''' <summary>
    ''' AI readings in blocks of four doubles and two strings; for example, block one pairs
    ''' _aiValue1 to _aiValue4 with _aiText1 and _aiText2.
    ''' </summary>
    Private _aiValue1 As Double
    Private _aiValue2 As Double
    Private _aiValue3 As Double
    Private _aiValue4 As Double
    Private _aiText1 As String
    Private _aiText2 As String

    Private _aiValue5 As Double
    Private _aiValue6 As Double
    Private _aiValue7 As Double
    Private _aiValue8 As Double
    Private _aiText3 As String
    Private _aiText4 As String

    Private _aiValue9 As Double
    Private _aiValue10 As Double
    Private _aiValue11 As Double
    Private _aiValue12 As Double
    Private _aiText5 As String
    Private _aiText6 As String

    Private _aiValue13 As Double
    Private _aiValue14 As Double
    Private _aiValue15 As Double
    Private _aiValue16 As Double
    Private _aiText7 As String
    Private _aiText8 As String

    ''' <summary>
    ''' Scan blocks pair two scan values with digital endpoints 12, 13 and 14; the scan suffixes
    ''' step by four (1, 5, 9), not by one.
    ''' </summary>
    Private _scanValue1 As Double
    Private _scanValue2 As Double
    Private _digitalMin12 As Double
    Private _digitalMax12 As Double
    Private _minReading12 As String
    Private _maxReading12 As String

    Private _scanValue5 As Double
    Private _scanValue6 As Double
    Private _digitalMin13 As Double
    Private _digitalMax13 As Double
    Private _minReading13 As String
    Private _maxReading13 As String

    Private _scanValue9 As Double
    Private _scanValue10 As Double
    Private _digitalMin14 As Double
    Private _digitalMax14 As Double
    Private _minReading14 As String
    Private _maxReading14 As String

    ''' <summary>
    ''' Both strings are Nothing until set, so building a path from _saveFolder before assignment
    ''' has no folder to work with.
    ''' </summary>
    Private _saveFolder As String
    Private _deviceType As String
#End Region

    ' The drivers InitializeComponent creates, on the fields that hold them.
    Friend Function GetModbusRTU() As AdvancedHMIDrivers.ModbusRTUCom
        ' Returns the field itself rather than a copy, so callers share its connection and
        ' settings; the result is Nothing if the field was never assigned.
        Return ModbusRTU
    End Function
    ''' <summary>
    ''' Returns the TCP driver in the same way; the caller gets whatever ModbusTCP_IP holds at the
    ''' moment of the call.
    ''' </summary>
    Friend Function GetModbusDriver() As AdvancedHMIDrivers.ModbusTCPCom
        Return ModbusTCP_IP
    End Function

    ' The hidden string .6.vb stores in _statusText.
    Private Const AI0 As String = "$Lang[AI0]"

    ''' <summary>The factory DC offsets ResetDCOffset (.6.vb) writes, hidden strings.</summary>
    Friend Class CFAddress
        ''' <summary>
        ''' VB Const values are compiled into the code that uses them, so changing one means
        ''' rebuilding everything that references it. There is one constant for each of channels 0
        ''' to 14, reached as frmCalibration.CFAddress.ChannelN_dc_offset.
        ''' </summary>
        Public Const Channel0_dc_offset As String = "$Lang[Channel0_dc_offset]"
        Public Const Channel1_dc_offset As String = "$Lang[Channel1_dc_offset]"
        Public Const Channel2_dc_offset As String = "$Lang[Channel2_dc_offset]"
        Public Const Channel3_dc_offset As String = "$Lang[Channel3_dc_offset]"
        Public Const Channel4_dc_offset As String = "$Lang[Channel4_dc_offset]"
        Public Const Channel5_dc_offset As String = "$Lang[Channel5_dc_offset]"
        Public Const Channel6_dc_offset As String = "$Lang[Channel6_dc_offset]"
        Public Const Channel7_dc_offset As String = "$Lang[Channel7_dc_offset]"
        Public Const Channel8_dc_offset As String = "$Lang[Channel8_dc_offset]"
        Public Const Channel9_dc_offset As String = "$Lang[Channel9_dc_offset]"
        Public Const Channel10_dc_offset As String = "$Lang[Channel10_dc_offset]"
        Public Const Channel11_dc_offset As String = "$Lang[Channel11_dc_offset]"
        Public Const Channel12_dc_offset As String = "$Lang[Channel12_dc_offset]"
        Public Const Channel13_dc_offset As String = "$Lang[Channel13_dc_offset]"
        Public Const Channel14_dc_offset As String = "$Lang[Channel14_dc_offset]"
    End Class

    ''' <summary>
    ''' Called by OnAnalogLabelClick (.5.vb) on every AI reading. This form has no panel meter for it
    ''' to update (lblAI0..14 show the reading themselves), so it does nothing.
    ''' </summary>
    Private Sub UpdateDigitalPanelMeter(name As String, value As String)
    End Sub

End Class
