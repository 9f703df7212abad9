' Declares the state of a designer-marked partial form: a model name, a culture, register and coil
' addresses, six groups of analog-input fields, a save folder, a panel state, two buttons and
' label-key constants.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmAVRModules
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Variable Global"
    Private _currentModel As String
    Private _intValue1 As Integer
    Private _intValue2 As Integer
    ''' <summary>
    ''' Register addresses, the coil address and the other UInteger fields range from 0 to
    ''' 4,294,967,295, so they cannot hold negatives.
    ''' </summary>
    Private _registerAddress As UInteger
    Private _uintValue1 As UInteger
    Private _currentLanguage As System.Globalization.CultureInfo
    ''' <summary>
    ''' Starts the first of six blocks, numbered 0 to 5, each made of two doubles, an _aiMin/_aiMax
    ''' pair and two strings. Block n uses _doubleValue(4n+1), _doubleValue(4n+2), _textValue(2n+1)
    ''' and _textValue(2n+2). For example, block 5 uses _doubleValue21/22 and _textValue11/12.
    ''' </summary>
    Private _doubleValue1 As Double
    Private _doubleValue2 As Double
    Private _aiMin0 As Double
    Private _aiMax0 As Double
    Private _textValue1 As String
    Private _textValue2 As String
    Private _doubleValue5 As Double
    Private _doubleValue6 As Double
    Private _aiMin1 As Double
    Private _aiMax1 As Double
    Private _textValue3 As String
    Private _textValue4 As String
    Private _doubleValue9 As Double
    Private _doubleValue10 As Double
    Private _aiMin2 As Double
    Private _aiMax2 As Double
    Private _textValue5 As String
    Private _textValue6 As String
    Private _doubleValue13 As Double
    Private _doubleValue14 As Double
    Private _aiMin3 As Double
    Private _aiMax3 As Double
    Private _textValue7 As String
    Private _textValue8 As String
    Private _doubleValue17 As Double
    Private _doubleValue18 As Double
    Private _aiMin4 As Double
    Private _aiMax4 As Double
    Private _textValue9 As String
    Private _textValue10 As String
    Private _doubleValue21 As Double
    Private _doubleValue22 As Double
    Private _aiMin5 As Double
    Private _aiMax5 As Double
    Private _textValue11 As String
    Private _textValue12 As String
    Private _saveFolder As String
    Private _registerAddress2 As UInteger
    Private _enteredValue As UInteger
    Private _currentPanelState As String
    Private _uintValue5 As UInteger
    Private _uintValue6 As UInteger
    ''' <summary>
    ''' Declared without New, so it is Nothing until assigned.
    ''' </summary>
    Private _button1 As System.Windows.Forms.Button
    Private _coilAddress As UInteger
    ''' <summary>
    ''' Declared without New, so the list is Nothing until assigned, and calling Add before that
    ''' throws NullReferenceException.
    ''' </summary>
    Private _descriptionValues As List(Of String)
    Private _uintValue8 As UInteger
    Private _uintValue9 As UInteger
    Private _doubleValue25 As Double
    Private _batteryVoltageValue As Double
    Private _doubleValue27 As Double
    Private _doWriteValue As UInteger
    Private _button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each Const holds $Lang[...] wrapped around its own name; for example, BTN_SCAN is
    ''' "$Lang[BTN_SCAN]". Being compile-time constants, they cannot change at run time.
    ''' </summary>
    Private Const BTN_SCAN As String = "$Lang[BTN_SCAN]"
    Private Const BTN_STOP_SCAN_PMU As String = "$Lang[BTN_STOP_SCAN_PMU]"
    Private Const STR_Connected As String = "$Lang[STR_Connected]"
    Private Const Scan_AI As String = "$Lang[Scan_AI]"
    Private Const Scan_DI As String = "$Lang[Scan_DI]"
    Private Const Scan_DO As String = "$Lang[Scan_DO]"
    Private Const BTN_ON_STR As String = "$Lang[BTN_ON_STR]"
    Private Const BTN_OFF_STR As String = "$Lang[BTN_OFF_STR]"
#End Region

End Class
