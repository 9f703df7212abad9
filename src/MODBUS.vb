' The program's own serial Modbus RTU master (class MODBUS): frames with CRC16 over a System.IO.Ports.SerialPort, for frmAVRModules, frmEventLogTCPIP and frmImportAndExpourt.
Imports System.IO.Ports

''' <summary>
''' The status MODBUS leaves after a good reply to functions 2 to 6 (frmAVRModules compares with it).
''' </summary>
Public Class ModbusStatu
    Public Const com_ok_str As String = "Respounce OK"
End Class

Namespace SerialLine

    ''' <summary>
    ''' One request at a time: send a frame, wait for the reply, check its CRC, slave and function,
    ''' fill the caller's array. The outcome is left in modbusStatus: "open" after Open,
    ''' ModbusStatu.com_ok_str after functions 2 to 6, "Ok" after function 20, "Read Time out" when no
    ''' whole reply came, other text on any other failure.
    ''' </summary>
    Public Class MODBUS

        Public modbusStatus As String = ""

        Private _port As New SerialPort()
        ''' <summary>
        ''' How long a reply may take, in milliseconds.
        ''' </summary>
        Private Const ReplyTimeOut As Integer = 1000
        ''' <summary>
        ''' The unit the event log is read from, as frmEventLogTCPIP's TCP path addresses it.
        ''' </summary>
        Private Const LogSlave As Byte = 247

        Public Function Open(ByVal portName As String, ByVal baudRate As Integer, ByVal dataBits As Integer, ByVal parity As Parity, ByVal stopBits As StopBits) As Boolean
            Try
                If _port.IsOpen Then _port.Close()
                _port.PortName = portName
                _port.BaudRate = baudRate
                _port.DataBits = dataBits
                _port.Parity = parity
                _port.StopBits = stopBits
                _port.ReadTimeout = ReplyTimeOut
                _port.WriteTimeout = ReplyTimeOut
                _port.Open()
                modbusStatus = "open"
                Return True
            Catch ex As Exception
                modbusStatus = "Error opening " & portName & ": " & ex.Message
                Return False
            End Try
        End Function

        Public Sub Close()
            If _port.IsOpen Then _port.Close()
            modbusStatus = "close"
        End Sub

#Region "Read"
        ''' <summary>
        ''' Discrete inputs, 16 to an element: the first input is bit 0 of values(0).
        ''' </summary>
        Public Sub SendFc2(ByVal slave As Byte, ByVal start As UInteger, ByVal count As UInteger, ByRef values() As Integer)
            ReadBits(slave, 2, start, count, values, 2)
        End Sub

        Public Sub SendFc3(ByVal slave As Byte, ByVal start As UInteger, ByVal count As UInteger, ByRef values() As Integer)
            ReadRegisters(slave, 3, start, count, values)
        End Sub

        Public Sub SendFc4(ByVal slave As Byte, ByVal start As UInteger, ByVal count As UInteger, ByRef values() As Integer)
            ReadRegisters(slave, 4, start, count, values)
        End Sub

        ''' <summary>
        ''' Discrete inputs of the PMU, 8 to an element: the first input is bit 0 of values(0).
        ''' </summary>
        Public Sub SendFcPMU2(ByVal slave As Byte, ByVal start As UInteger, ByVal count As UInteger, ByRef values() As Integer)
            ReadBits(slave, 2, start, count, values, 1)
        End Sub

        Public Sub SendFcPMU4(ByVal slave As Byte, ByVal start As UInteger, ByVal count As UInteger, ByRef values() As Integer)
            ReadRegisters(slave, 4, start, count, values)
        End Sub

        Private Sub ReadRegisters(ByVal slave As Byte, ByVal fc As Byte, ByVal start As UInteger, ByVal count As UInteger, ByVal values() As Integer)
            Dim reply() As Byte = Exchange(New Byte() {slave, fc, Hi(start), Lo(start), Hi(count), Lo(count)})
            If reply Is Nothing Then Exit Sub
            ' Each register is two bytes, high byte first, after slave, function and byte count.
            For i As Integer = 0 To Math.Min(reply(2) \ 2, values.Length) - 1
                values(i) = (CInt(reply(3 + 2 * i)) << 8) Or reply(4 + 2 * i)
            Next
            modbusStatus = ModbusStatu.com_ok_str
        End Sub

        Private Sub ReadBits(ByVal slave As Byte, ByVal fc As Byte, ByVal start As UInteger, ByVal count As UInteger, ByVal values() As Integer, ByVal bytesPerValue As Integer)
            Dim reply() As Byte = Exchange(New Byte() {slave, fc, Hi(start), Lo(start), Hi(count), Lo(count)})
            If reply Is Nothing Then Exit Sub
            ' The reply packs eight inputs to a byte, the first input in bit 0 of the first byte.
            Dim byteCount As Integer = reply(2)
            For i As Integer = 0 To Math.Min((byteCount + bytesPerValue - 1) \ bytesPerValue, values.Length) - 1
                values(i) = 0
                For j As Integer = 0 To bytesPerValue - 1
                    If i * bytesPerValue + j < byteCount Then
                        values(i) = values(i) Or (CInt(reply(3 + i * bytesPerValue + j)) << (8 * j))
                    End If
                Next
            Next
            modbusStatus = ModbusStatu.com_ok_str
        End Sub
#End Region

#Region "Write"
        ''' <summary>
        ''' Writes one coil. value holds the coil word low byte first ({0, 255} is FF00, on);
        ''' values(0) gets the word the slave echoes.
        ''' </summary>
        Public Sub SendFc5(ByVal slave As Byte, ByVal coil As UInteger, ByVal value() As Byte, ByRef values() As Integer)
            WriteSingle(slave, 5, coil, value(1), value(0), values)
        End Sub

        ''' <summary>
        ''' Writes one holding register. value holds the register low byte first (BitConverter's
        ''' order), from index valueIndex on; values(0) gets the value the slave echoes.
        ''' </summary>
        Public Sub SendFc6(ByVal slave As Byte, ByVal valueIndex As Integer, ByVal register As UInteger, ByVal value() As Byte, ByRef values() As Integer)
            WriteSingle(slave, 6, register, value(valueIndex + 1), value(valueIndex), values)
        End Sub

        Private Sub WriteSingle(ByVal slave As Byte, ByVal fc As Byte, ByVal address As UInteger, ByVal valueHi As Byte, ByVal valueLo As Byte, ByVal values() As Integer)
            Dim reply() As Byte = Exchange(New Byte() {slave, fc, Hi(address), Lo(address), valueHi, valueLo})
            If reply Is Nothing Then Exit Sub
            If values.Length > 0 Then values(0) = (CInt(reply(4)) << 8) Or reply(5)
            modbusStatus = ModbusStatu.com_ok_str
        End Sub
#End Region

#Region "Event log (function 20, read file record)"
        ''' <summary>
        ''' Reads the header record of an event log file. responseBufferCount is the last index of
        ''' the reply frame the caller expects (14: five header bytes, four words, the CRC); the
        ''' words go to values, high byte first, as the TCP path in frmEventLogTCPIP reads them.
        ''' </summary>
        Public Sub SetReadHeaderLogFile(ByVal fileNumber As Integer, ByVal recordNumber As Integer, ByVal recordLength As Integer, ByVal responseBufferCount As Integer, ByRef values() As Integer)
            Dim reply() As Byte = ReadFileRecord(fileNumber, recordNumber, recordLength)
            If reply Is Nothing Then Exit Sub
            Dim words As Integer = Math.Min((responseBufferCount - 6) \ 2, (reply.Length - 7) \ 2)
            For i As Integer = 0 To Math.Min(words, values.Length) - 1
                values(i) = (CInt(reply(5 + 2 * i)) << 8) Or reply(6 + 2 * i)
            Next
            modbusStatus = "Ok"
        End Sub

        ''' <summary>
        ''' Reads one event log record. responseBufferCount is the last index of the reply frame the
        ''' caller expects (21: five header bytes, 15 record bytes, the CRC); each record byte goes
        ''' to one element of values, as the TCP path in frmEventLogTCPIP reads them.
        ''' </summary>
        Public Sub SetReadLogFile(ByVal fileNumber As Integer, ByVal recordNumber As Integer, ByVal recordLength As Integer, ByVal responseBufferCount As Integer, ByRef values() As Integer)
            Dim reply() As Byte = ReadFileRecord(fileNumber, recordNumber, recordLength)
            If reply Is Nothing Then Exit Sub
            Dim count As Integer = Math.Min(responseBufferCount - 6, reply.Length - 7)
            For i As Integer = 0 To Math.Min(count, values.Length) - 1
                values(i) = reply(5 + i)
            Next
            modbusStatus = "Ok"
        End Sub

        ''' <summary>
        ''' One sub-request: byte count 7, reference type 6, file, record, record length. The reply
        ''' starts with slave, function, response length, file response length, reference type.
        ''' </summary>
        Private Function ReadFileRecord(ByVal fileNumber As Integer, ByVal recordNumber As Integer, ByVal recordLength As Integer) As Byte()
            Return Exchange(New Byte() {LogSlave, 20, 7, 6, Hi(fileNumber), Lo(fileNumber), Hi(recordNumber), Lo(recordNumber), Hi(recordLength), Lo(recordLength)})
        End Function
#End Region

#Region "Frame"
        ''' <summary>
        ''' Sends request (slave, function, data) with its CRC and returns the whole reply with its
        ''' CRC, or Nothing with modbusStatus telling why.
        ''' </summary>
        Private Function Exchange(ByVal request() As Byte) As Byte()
            Dim frame(request.Length + 1) As Byte
            Array.Copy(request, frame, request.Length)
            Dim crc As Integer = Crc16(request, request.Length)
            frame(request.Length) = CByte(crc And &HFF)
            frame(request.Length + 1) = CByte(crc >> 8)
            Try
                _port.DiscardInBuffer()
                _port.Write(frame, 0, frame.Length)
                Dim reply() As Byte = ReadReply()
                Dim n As Integer = reply.Length
                If Crc16(reply, n - 2) <> (reply(n - 2) Or (CInt(reply(n - 1)) << 8)) Then
                    modbusStatus = "CRC error"
                ElseIf reply(0) <> request(0) Then
                    modbusStatus = "Wrong slave address " & reply(0)
                ElseIf reply(1) = (request(1) Or &H80) Then
                    modbusStatus = "Exception code " & reply(2)
                ElseIf reply(1) <> request(1) Then
                    modbusStatus = "Wrong function code " & reply(1)
                Else
                    Return reply
                End If
            Catch ex As TimeoutException
                modbusStatus = "Read Time out"
            Catch ex As Exception
                modbusStatus = "Error: " & ex.Message
            End Try
            Return Nothing
        End Function

        ''' <summary>
        ''' Reads one reply frame; its length follows from the function code and the byte count.
        ''' </summary>
        Private Function ReadReply() As Byte()
            Dim head(2) As Byte
            ReadBytes(head, 0, 3)
            Dim length As Integer
            If (head(1) And &H80) <> 0 Then
                length = 5                      ' slave, function, exception code, CRC
            ElseIf head(1) = 5 OrElse head(1) = 6 Then
                length = 8                      ' slave, function, address, value, CRC
            Else
                length = 3 + head(2) + 2        ' slave, function, byte count, data, CRC
            End If
            Dim frame(length - 1) As Byte
            Array.Copy(head, frame, 3)
            ReadBytes(frame, 3, length - 3)
            Return frame
        End Function

        ''' <summary>
        ''' Waits for count bytes; a gap longer than the read timeout throws TimeoutException.
        ''' </summary>
        Private Sub ReadBytes(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer)
            Do While count > 0
                Dim n As Integer = _port.Read(buffer, offset, count)
                offset += n
                count -= n
            Loop
        End Sub

        ''' <summary>
        ''' Modbus CRC16 (start FFFF, polynomial A001) of the first count bytes; sent low byte first.
        ''' </summary>
        Private Shared Function Crc16(ByVal data() As Byte, ByVal count As Integer) As Integer
            Dim crc As Integer = &HFFFF
            For i As Integer = 0 To count - 1
                crc = crc Xor data(i)
                For bit As Integer = 0 To 7
                    If (crc And 1) <> 0 Then
                        crc = (crc >> 1) Xor &HA001
                    Else
                        crc >>= 1
                    End If
                Next
            Next
            Return crc
        End Function

        Private Shared Function Hi(ByVal value As Long) As Byte
            Return CByte((value >> 8) And &HFF)
        End Function

        Private Shared Function Lo(ByVal value As Long) As Byte
            Return CByte(value And &HFF)
        End Function
#End Region

    End Class

End Namespace
