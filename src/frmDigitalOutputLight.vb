' Declares the controls of a Windows Forms window, plus a Modbus TCP driver and a timer, as
' WithEvents fields, so event handlers with Handles clauses can attach to them. Beside the
' controls, the class keeps some form state: an authentication flag, a saved password, a counter
' and a public string. Getter and setter methods let other code in the same assembly reach the
' serial driver, the TCP driver and the timer. A read-only property gives a second way to read the
' serial driver. Assigning through a setter replaces the instance that every later use of that
' field sees.
Imports AdvancedHMIDrivers

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDigitalOutputLight
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The controls come in loosely repeating groups of panel, text box, button, combo box, labels
    ''' and momentary buttons, but the number suffixes do not line up within a group (Panel4 sits
    ''' with Button1 and TextBox104), so do not pair controls by suffix.
    ''' </summary>
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' MomentaryButton comes from the AdvancedHMIControls namespace, not the imported
    ''' AdvancedHMIDrivers one, which is why its name is written in full.
    ''' </summary>
    Friend WithEvents MomentaryButton9 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents MomentaryButton10 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Panel105 As System.Windows.Forms.Panel
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MomentaryButton11 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents MomentaryButton12 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Panel106 As System.Windows.Forms.Panel
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MomentaryButton13 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents MomentaryButton14 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Panel107 As System.Windows.Forms.Panel
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MomentaryButton15 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents MomentaryButton16 As AdvancedHMIControls.MomentaryButton
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents lblNumperOfDigitalOutputPage As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents panlDigitalOutput As System.Windows.Forms.Panel
    Friend WithEvents panlButton As System.Windows.Forms.Panel
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    ''' <summary>
    ''' Because the timer is WithEvents, replacing it through SetConnectionTimer moves any Tick
    ''' handler bound with Handles onto the new instance; the assignment does not stop or dispose
    ''' the old timer.
    ''' </summary>
    Friend WithEvents ConnectionTimer As System.Windows.Forms.Timer
    Friend WithEvents ModbusTCP_IP As AdvancedHMIDrivers.ModbusTCPCom

	''' <summary>
	''' Starts False, as a Boolean field does until code sets it.
	''' </summary>
	Dim _isAuthenticated As Boolean

	''' <summary>
	''' Public and not initialised, so it stays Nothing until a caller assigns it, and any
	''' comparison against it must allow for that.
	''' </summary>
	Public SetingOrMainForm As String

	''' <summary>
	''' Stays Nothing until code assigns it.
	''' </summary>
	Dim _savedPassword As String


	''' <summary>
	''' Starts at zero.
	''' </summary>
	Dim _counter As Integer

    ' The drivers and the timer InitializeComponent creates, on the fields that hold them; the code
    ' calls the serial driver ModbusRTU1.
    Friend Sub SetModbusRtuCom(value As AdvancedHMIDrivers.ModbusRTUCom)
        ' A plain assignment with no Nothing check, so passing Nothing makes both GetModbusRtuCom
        ' and ModbusRTU1 return Nothing afterwards.
        ModbusRTU = value
    End Sub
    Friend Function GetModbusRtuCom() As AdvancedHMIDrivers.ModbusRTUCom
        Return ModbusRTU
    End Function
    ''' <summary>
    ''' Reads the same field as GetModbusRtuCom, so both give the same instance; this property has
    ''' no setter, so replacing the driver goes through SetModbusRtuCom.
    ''' </summary>
    Friend ReadOnly Property ModbusRTU1 As AdvancedHMIDrivers.ModbusRTUCom
        Get
            Return ModbusRTU
        End Get
    End Property
    ''' <summary>
    ''' ModbusTCP_IP is WithEvents, so this assignment detaches handlers bound with Handles from the
    ''' previous driver and attaches them to value; the previous driver is not disposed here.
    ''' </summary>
    Friend Sub SetModbusTcpCom(value As AdvancedHMIDrivers.ModbusTCPCom)
        ModbusTCP_IP = value
    End Sub
    Friend Function GetModbusTcpCom() As AdvancedHMIDrivers.ModbusTCPCom
        Return ModbusTCP_IP
    End Function
    ''' <summary>
    ''' Pairs with GetConnectionTimer so other code can read or swap the ConnectionTimer field.
    ''' </summary>
    Friend Sub SetConnectionTimer(value As System.Windows.Forms.Timer)
        ConnectionTimer = value
    End Sub
    Friend Function GetConnectionTimer() As System.Windows.Forms.Timer
        Return ConnectionTimer
    End Function

End Class
