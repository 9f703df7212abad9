' Stand-in for the HMI library that can't be had: its Modbus TCP / Modbus RTU drivers, written from the program's callers.

Namespace MfgControl.AdvancedHMI.Drivers.Common

    ''' <summary>Arguments of a driver's ComError event.</summary>
    Public Class PlcComEventArgs
        Inherits EventArgs

        Public Sub New(errorMessage As String)
            Me.ErrorMessage = errorMessage
        End Sub

        Public ReadOnly Property ErrorMessage As String
    End Class

End Namespace

Namespace MfgControl.AdvancedHMI.Drivers

    ''' <summary>What a control needs from the driver it is bound to.</summary>
    Public Interface IComComponent
        Function Read(address As String) As String
        Sub Write(address As String, value As String)
    End Interface

    ''' <summary>Thrown by the drivers for a bad address or value, a missing link, a timeout or a device error.</summary>
    Public Class DriverException
        Inherits Exception

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    ''' <summary>
    ''' Settings common to the drivers, the lock that lets the UI thread and background threads share
    ''' one driver, and the poll loop that serves the controls bound to it.
    ''' </summary>
    Public MustInherit Class DriverBase
        Inherits Component
        Implements IComComponent, ISupportInitialize

        Protected ReadOnly SyncRoot As New Object()
        Private ReadOnly _subscriptions As New List(Of Subscription)
        Private _pollThread As Thread
        Private _disposed As Boolean

        ''' <summary>Set by StopComsOnHidden while the owning form is hidden: no polling.</summary>
        Friend Paused As Boolean

        Public Event ComError As EventHandler(Of Common.PlcComEventArgs)
        ''' <summary>Raised when the link to the device opens / when an answer comes from the device.</summary>
        Public Event ConnectionEstablished As EventHandler(Of Common.PlcComEventArgs)
        Public Event DataReceived As EventHandler(Of Common.PlcComEventArgs)

        Friend Sub RaiseLinkEvent(opened As Boolean)
            If opened Then RaiseEvent ConnectionEstablished(Me, New Common.PlcComEventArgs("")) Else RaiseEvent DataReceived(Me, New Common.PlcComEventArgs(""))
        End Sub

        ''' <summary>Milliseconds between polls of the bound controls; 0 means 500.</summary>
        Public Property PollRateOverride As Integer
        Public Property DisableSubscriptions As Boolean
        Public Property IniFileName As String = ""
        Public Property IniFileSection As String
        Public Property MaxReadGroupSize As Integer = 20
        Public Property SwapBytes As Boolean = True
        Public Property SwapWords As Boolean
        ''' <summary>Milliseconds to wait for a connection or an answer.</summary>
        Public Property TimeOut As Integer = 3000

        Public MustOverride Function Read(address As String) As String Implements IComComponent.Read
        Public MustOverride Sub Write(address As String, value As String) Implements IComComponent.Write

        ''' <summary>True when the address is one this driver can read.</summary>
        Friend MustOverride Function CanTake(address As String) As Boolean
        ''' <summary>False while no port / IP address is set: the driver is idle.</summary>
        Friend MustOverride ReadOnly Property IsConfigured As Boolean
        ''' <summary>Closes the socket or serial port; the next request opens it again.</summary>
        Friend MustOverride Sub CloseLink()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected ReadOnly Property WaitTime As Integer
            Get
                Return If(TimeOut > 0, TimeOut, 3000)
            End Get
        End Property

        Friend Class Subscription
            Friend Owner As Control
            Friend Address As Func(Of String)
            Friend Deliver As Action(Of String)
        End Class

        ''' <summary>Moves a control's subscription from its old ComComponent to its new one.</summary>
        Friend Shared Sub Rebind(owner As Control, oldDriver As IComComponent, newDriver As IComComponent, address As Func(Of String), deliver As Action(Of String))
            Dim oldBase = TryCast(oldDriver, DriverBase)
            If oldBase IsNot Nothing Then oldBase.Unsubscribe(owner)
            Dim newBase = TryCast(newDriver, DriverBase)
            If newBase IsNot Nothing Then newBase.Subscribe(owner, address, deliver)
        End Sub

        Friend Sub Subscribe(owner As Control, address As Func(Of String), deliver As Action(Of String))
            SyncLock _subscriptions
                _subscriptions.RemoveAll(Function(s) s.Owner Is owner)
                _subscriptions.Add(New Subscription With {.Owner = owner, .Address = address, .Deliver = deliver})
                If _pollThread Is Nothing Then
                    _pollThread = New Thread(AddressOf PollLoop) With {.IsBackground = True, .Name = "HMI driver poll"}
                    _pollThread.Start()
                End If
            End SyncLock
        End Sub

        Friend Sub Unsubscribe(owner As Control)
            SyncLock _subscriptions
                _subscriptions.RemoveAll(Function(s) s.Owner Is owner)
            End SyncLock
        End Sub

        Private Function Idle() As Boolean
            Return _disposed OrElse DisableSubscriptions OrElse Paused OrElse Not IsConfigured
        End Function

        Private Sub PollLoop()
            Do Until _disposed
                Thread.Sleep(If(PollRateOverride > 0, PollRateOverride, 500))
                Dim list As Subscription()
                SyncLock _subscriptions
                    list = _subscriptions.ToArray()
                End SyncLock
                For Each s In list
                    If Idle() Then Exit For
                    ' Only controls on screen are served; an address the driver can't take means no readout.
                    If Not s.Owner.IsHandleCreated Then Continue For
                    Dim address As String = s.Address()
                    If Not CanTake(address) Then Continue For
                    Dim value As String
                    Try
                        value = Read(address)
                    Catch ex As Exception
                        ' One failure ends this round; the controls keep their last values.
                        RaiseEvent ComError(Me, New Common.PlcComEventArgs(ex.Message))
                        Exit For
                    End Try
                    Try
                        s.Owner.BeginInvoke(New Action(Sub()
                                                           If s.Address() = address Then s.Deliver(value)
                                                       End Sub))
                    Catch ex As InvalidOperationException
                        ' The control's window went away after the check above.
                    End Try
                Next
            Loop
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            _disposed = True
            If disposing Then CloseLink()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>Modbus TCP: MBAP frames over a TcpClient to IPAddress:TcpipPort, addressed to UnitId.</summary>
    Public Class ModbusTCP
        Inherits Modbus.ModbusBase

        Private _ipAddress As String = ""
        Private _tcpipPort As UShort = 502
        Private _client As TcpClient
        Private _stream As NetworkStream
        Private _transactionId As UShort

        ''' <summary>"" closes the socket and leaves the driver idle.</summary>
        Public Property IPAddress As String
            Get
                Return _ipAddress
            End Get
            Set(value As String)
                SyncLock SyncRoot
                    CloseLink()
                    _ipAddress = If(value, "").Trim()
                End SyncLock
            End Set
        End Property

        Public Property TcpipPort As UShort
            Get
                Return _tcpipPort
            End Get
            Set(value As UShort)
                SyncLock SyncRoot
                    CloseLink()
                    _tcpipPort = value
                End SyncLock
            End Set
        End Property

        Public Property UnitId As Byte = 1

        Friend Overrides ReadOnly Property IsConfigured As Boolean
            Get
                Return _ipAddress <> ""
            End Get
        End Property

        Friend Overrides Sub CloseLink()
            SyncLock SyncRoot
                If _client IsNot Nothing Then _client.Close()
                _client = Nothing
                _stream = Nothing
            End SyncLock
        End Sub

        Friend Overrides Function Transact(pdu As Byte()) As Byte()
            If Not IsConfigured Then Throw New DriverException("Modbus TCP: no IP address set.")
            Try
                If _client Is Nothing Then Connect()
                _transactionId = CUShort((_transactionId + 1) And &HFFFF)
                Dim frame(6 + pdu.Length) As Byte
                frame(0) = CByte(_transactionId >> 8)
                frame(1) = CByte(_transactionId And &HFF)
                frame(4) = CByte((pdu.Length + 1) >> 8)
                frame(5) = CByte((pdu.Length + 1) And &HFF)
                frame(6) = UnitId
                Array.Copy(pdu, 0, frame, 7, pdu.Length)
                _stream.Write(frame, 0, frame.Length)

                Dim header = ReceiveExactly(7)
                Dim length = header(4) * 256 + header(5)
                If header(0) * 256 + header(1) <> _transactionId OrElse header(2) <> 0 OrElse header(3) <> 0 OrElse length < 2 OrElse length > 254 Then
                    Throw New DriverException("Modbus TCP: malformed answer from " & _ipAddress & ".")
                End If
                Return ReceiveExactly(length - 1)
            Catch ex As DriverException
                CloseLink()
                Throw
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
                CloseLink()
                Throw New DriverException("Modbus TCP " & _ipAddress & ":" & _tcpipPort & ": " & ex.Message, ex)
            End Try
        End Function

        Private Sub Connect()
            Dim client As New TcpClient()
            Try
                Dim pending = client.BeginConnect(_ipAddress, _tcpipPort, Nothing, Nothing)
                If Not pending.AsyncWaitHandle.WaitOne(WaitTime) Then
                    Throw New DriverException("Modbus TCP: no connection to " & _ipAddress & ":" & _tcpipPort & " within " & WaitTime & " ms.")
                End If
                client.EndConnect(pending)
                client.NoDelay = True
                _stream = client.GetStream()
                _stream.ReadTimeout = WaitTime
                _stream.WriteTimeout = WaitTime
                _client = client
                RaiseLinkEvent(True)
            Catch
                client.Close()
                Throw
            End Try
        End Sub

        Private Function ReceiveExactly(count As Integer) As Byte()
            Dim buffer(count - 1) As Byte
            Dim done = 0
            While done < count
                Dim n = _stream.Read(buffer, done, count - done)
                If n = 0 Then Throw New IOException("connection closed by the device")
                done += n
            End While
            Return buffer
        End Function
    End Class

End Namespace

Namespace MfgControl.AdvancedHMI.Drivers.Modbus

    ''' <summary>
    ''' Read/Write on the numeric Modbus address forms: 0xxxx coils, 1xxxx discrete inputs, 3xxxx input
    ''' registers, 4xxxx holding registers (1 to 5 digits, leading zeros optional), and the six-digit
    ''' forms 000001-065536, 100001-165536, 300001-365536, 400001-465536.
    ''' </summary>
    Public MustInherit Class ModbusBase
        Inherits DriverBase

        ''' <summary>Sends one request PDU and returns the answer PDU (function code first).</summary>
        Friend MustOverride Function Transact(pdu As Byte()) As Byte()

        Friend Shared Function TryParseAddress(address As String, ByRef table As Integer, ByRef offset As Integer) As Boolean
            If address Is Nothing Then Return False
            Dim s = address.Trim()
            If s.Length = 0 OrElse s.Length > 6 Then Return False
            For Each c In s
                If c < "0"c OrElse c > "9"c Then Return False
            Next
            If s.Length < 5 Then s = s.PadLeft(5, "0"c)
            table = AscW(s(0)) - AscW("0"c)
            Dim number = Integer.Parse(s.Substring(1), CultureInfo.InvariantCulture)
            Dim highest = If(s.Length = 6, 65536, 9999)
            If (table <> 0 AndAlso table <> 1 AndAlso table <> 3 AndAlso table <> 4) OrElse number < 1 OrElse number > highest Then Return False
            offset = number - 1
            Return True
        End Function

        Private Shared Sub ParseAddress(address As String, ByRef table As Integer, ByRef offset As Integer)
            If Not TryParseAddress(address, table, offset) Then
                Throw New DriverException("'" & address & "' is not a Modbus address this driver can take.")
            End If
        End Sub

        Friend Overrides Function CanTake(address As String) As Boolean
            Return TryParseAddress(address, 0, 0)
        End Function

        Private Function Request(pdu As Byte()) As Byte()
            Dim answer As Byte()
            SyncLock SyncRoot
                answer = Transact(pdu)
            End SyncLock
            If answer.Length >= 2 AndAlso answer(0) = (pdu(0) Or &H80) Then
                Throw New DriverException("Modbus exception " & answer(1) & " for function " & pdu(0) & ".")
            End If
            If answer.Length < 2 OrElse answer(0) <> pdu(0) Then
                Throw New DriverException("Modbus: unexpected answer to function " & pdu(0) & ".")
            End If
            RaiseLinkEvent(False)
            Return answer
        End Function

        ''' <summary>Bits come back as "0"/"1", registers as signed 16-bit decimal text.</summary>
        Public Overrides Function Read(address As String) As String
            Dim table, offset As Integer
            ParseAddress(address, table, offset)
            Dim code As Byte
            Select Case table
                Case 0 : code = 1
                Case 1 : code = 2
                Case 3 : code = 4
                Case Else : code = 3
            End Select
            Dim answer = Request(New Byte() {code, CByte(offset >> 8), CByte(offset And &HFF), 0, 1})
            Dim expected = If(code <= 2, 1, 2)
            If answer.Length <> 2 + expected OrElse answer(1) <> expected Then
                Throw New DriverException("Modbus: wrong data length reading " & address & ".")
            End If
            If code <= 2 Then Return If((answer(2) And 1) <> 0, "1", "0")
            Dim word = answer(2) * 256 + answer(3)
            If word > 32767 Then word -= 65536
            Return word.ToString(CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' Coils take 0 / non-zero (or True/False); holding registers take a signed or unsigned 16-bit
        ''' whole number. Discrete inputs and input registers can't be written in Modbus.
        ''' </summary>
        Public Overrides Sub Write(address As String, value As String)
            Dim table, offset As Integer
            ParseAddress(address, table, offset)
            Dim text = If(value, "").Trim()
            Dim number As Decimal
            Dim isNumber = Decimal.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, number)
            Dim pdu As Byte()
            Select Case table
                Case 0
                    Dim flag As Boolean
                    If isNumber Then
                        flag = number <> 0
                    ElseIf Not Boolean.TryParse(text, flag) Then
                        Throw New DriverException("'" & value & "' is not a value for coil " & address & ".")
                    End If
                    pdu = New Byte() {5, CByte(offset >> 8), CByte(offset And &HFF), If(flag, CByte(&HFF), CByte(0)), 0}
                Case 4
                    If Not isNumber OrElse number <> Decimal.Truncate(number) OrElse number < -32768 OrElse number > 65535 Then
                        Throw New DriverException("'" & value & "' is not a 16-bit value for register " & address & ".")
                    End If
                    Dim word = CInt(If(number < 0, number + 65536, number))
                    pdu = New Byte() {6, CByte(offset >> 8), CByte(offset And &HFF), CByte(word >> 8), CByte(word And &HFF)}
                Case Else
                    Throw New DriverException("Address " & address & " is read-only in Modbus.")
            End Select
            Dim answer = Request(pdu)
            If answer.Length <> 5 Then Throw New DriverException("Modbus: wrong answer writing " & address & ".")
        End Sub
    End Class

End Namespace

Namespace MfgControl.AdvancedHMI.Drivers.Modbus.RTU

    ''' <summary>Modbus RTU: frames with CRC16 over a SerialPort, addressed to StationAddress.</summary>
    Public Class ModbusRTU
        Inherits ModbusBase

        Private _port As SerialPort
        Private _portName As String = ""
        Private _baudRate As Integer = 19200
        Private _parity As System.IO.Ports.Parity = System.IO.Ports.Parity.None
        Private _dataBits As Integer = 8
        Private _stopBits As System.IO.Ports.StopBits = System.IO.Ports.StopBits.One

        ''' <summary>"" closes (releases) the serial port and leaves the driver idle.</summary>
        Public Property PortName As String
            Get
                Return _portName
            End Get
            Set(value As String)
                SyncLock SyncRoot
                    CloseLink()
                    _portName = If(value, "").Trim()
                End SyncLock
            End Set
        End Property

        Public Property BaudRate As Integer
            Get
                Return _baudRate
            End Get
            Set(value As Integer)
                SyncLock SyncRoot
                    CloseLink()
                    _baudRate = value
                End SyncLock
            End Set
        End Property

        Public Property Parity As System.IO.Ports.Parity
            Get
                Return _parity
            End Get
            Set(value As System.IO.Ports.Parity)
                SyncLock SyncRoot
                    CloseLink()
                    _parity = value
                End SyncLock
            End Set
        End Property

        Public Property DataBits As Integer
            Get
                Return _dataBits
            End Get
            Set(value As Integer)
                SyncLock SyncRoot
                    CloseLink()
                    _dataBits = value
                End SyncLock
            End Set
        End Property

        Public Property StopBits As System.IO.Ports.StopBits
            Get
                Return _stopBits
            End Get
            Set(value As System.IO.Ports.StopBits)
                SyncLock SyncRoot
                    CloseLink()
                    _stopBits = value
                End SyncLock
            End Set
        End Property

        Public Property StationAddress As Byte = 1
        Public Property EnableLogging As Boolean

        Public Sub CloseConnection()
            CloseLink()
        End Sub

        Friend Overrides ReadOnly Property IsConfigured As Boolean
            Get
                Return _portName <> ""
            End Get
        End Property

        Friend Overrides Sub CloseLink()
            SyncLock SyncRoot
                If _port IsNot Nothing Then
                    Try
                        _port.Close()
                    Catch ex As IOException
                    End Try
                    _port.Dispose()
                End If
                _port = Nothing
            End SyncLock
        End Sub

        Friend Overrides Function Transact(pdu As Byte()) As Byte()
            If Not IsConfigured Then Throw New DriverException("Modbus RTU: no serial port set.")
            Try
                If _port Is Nothing Then
                    Dim port As New SerialPort(_portName, _baudRate, _parity, _dataBits, _stopBits)
                    port.ReadTimeout = WaitTime
                    port.WriteTimeout = WaitTime
                    port.Open()
                    _port = port
                    RaiseLinkEvent(True)
                End If
                Dim frame(pdu.Length + 2) As Byte
                frame(0) = StationAddress
                Array.Copy(pdu, 0, frame, 1, pdu.Length)
                AppendCrc(frame)
                _port.DiscardInBuffer()
                _port.Write(frame, 0, frame.Length)

                ' Station and function code tell how long the rest of the answer is.
                Dim head = ReceiveExactly(2)
                Dim restLength As Integer
                If (head(1) And &H80) <> 0 Then
                    restLength = 3
                ElseIf head(1) <= 4 Then
                    restLength = ReceiveExactly(1)(0) + 3
                Else
                    restLength = 6
                End If
                Dim answer As New List(Of Byte)(head)
                If head(1) <= 4 AndAlso (head(1) And &H80) = 0 Then
                    answer.Add(CByte(restLength - 3))
                    answer.AddRange(ReceiveExactly(restLength - 1))
                Else
                    answer.AddRange(ReceiveExactly(restLength))
                End If
                Dim whole = answer.ToArray()
                Dim check = CType(whole.Clone(), Byte())
                AppendCrc(check)
                If check(whole.Length - 2) <> whole(whole.Length - 2) OrElse check(whole.Length - 1) <> whole(whole.Length - 1) Then
                    Throw New DriverException("Modbus RTU: CRC error in the answer on " & _portName & ".")
                End If
                If whole(0) <> StationAddress Then
                    Throw New DriverException("Modbus RTU: answer from station " & whole(0) & " instead of " & StationAddress & ".")
                End If
                Dim result(whole.Length - 4) As Byte
                Array.Copy(whole, 1, result, 0, result.Length)
                Return result
            Catch ex As DriverException
                CloseLink()
                Throw
            Catch ex As Exception When TypeOf ex Is TimeoutException OrElse TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is ArgumentException
                CloseLink()
                Throw New DriverException("Modbus RTU " & _portName & ": " & ex.Message, ex)
            End Try
        End Function

        Private Function ReceiveExactly(count As Integer) As Byte()
            Dim buffer(count - 1) As Byte
            Dim done = 0
            While done < count
                done += _port.Read(buffer, done, count - done)
            End While
            Return buffer
        End Function

        ''' <summary>Writes the Modbus CRC16 of all but the last two bytes into the last two (low byte first).</summary>
        Private Shared Sub AppendCrc(frame As Byte())
            Dim crc = &HFFFF
            For i = 0 To frame.Length - 3
                crc = crc Xor frame(i)
                For bit = 1 To 8
                    If (crc And 1) <> 0 Then
                        crc = (crc >> 1) Xor &HA001
                    Else
                        crc >>= 1
                    End If
                Next
            Next
            frame(frame.Length - 2) = CByte(crc And &HFF)
            frame(frame.Length - 1) = CByte(crc >> 8)
        End Sub
    End Class

End Namespace

Namespace AdvancedHMIDrivers

    Public Class ModbusTCPCom
        Inherits MfgControl.AdvancedHMI.Drivers.ModbusTCP

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

    Public Class ModbusRTUCom
        Inherits MfgControl.AdvancedHMI.Drivers.Modbus.RTU.ModbusRTU

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

    ''' <summary>Declared by the program, never used.</summary>
    Public Class SerialDF1forSLCMicroCom
        Inherits Component

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

    Public Module Utilities

        Private ReadOnly Watched As New Dictionary(Of Form, IContainer)

        ''' <summary>
        ''' From now on, while the form is hidden the drivers among its components stop polling and
        ''' release their socket / serial port; when it shows again they poll again.
        ''' </summary>
        Public Sub StopComsOnHidden(components As IContainer, form As Form)
            SyncLock Watched
                If Not Watched.ContainsKey(form) Then
                    AddHandler form.VisibleChanged, AddressOf FormVisibleChanged
                    AddHandler form.Disposed, AddressOf FormDisposed
                End If
                Watched(form) = components
            End SyncLock
            Apply(components, form)
        End Sub

        Private Sub FormVisibleChanged(sender As Object, e As EventArgs)
            Dim form = DirectCast(sender, Form)
            Dim components As IContainer = Nothing
            SyncLock Watched
                If Not Watched.TryGetValue(form, components) Then Return
            End SyncLock
            Apply(components, form)
        End Sub

        Private Sub FormDisposed(sender As Object, e As EventArgs)
            SyncLock Watched
                Watched.Remove(DirectCast(sender, Form))
            End SyncLock
        End Sub

        Private Sub Apply(components As IContainer, form As Form)
            If components Is Nothing Then Return
            For Each item As IComponent In components.Components
                Dim driver = TryCast(item, DriverBase)
                If driver Is Nothing Then Continue For
                driver.Paused = Not form.Visible
                If driver.Paused Then driver.CloseLink()
            Next
        End Sub
    End Module

End Namespace
