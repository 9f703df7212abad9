' Stand-in for the RTU device: the memory and the Modbus TCP answers (function codes 1-6, 15, 16, 20).
Module Slave

    Public Coils(65535) As Boolean
    Public Inputs(65535) As Boolean
    Public InputRegisters(65535) As UShort
    Public HoldingRegisters(65535) As UShort
    ' File records for function 20, keyed "file:record", each a list of 16-bit words.
    Public Records As New Dictionary(Of String, UShort())
    Private ReadOnly Lock As New Object

    ' One connection: read an MBAP header and its PDU, answer, repeat until the client closes.
    Sub Serve(client As TcpClient)
        Try
            Using client
                Dim stream As NetworkStream = client.GetStream()
                Do
                    Dim head As Byte() = ReadExact(stream, 7)
                    If head Is Nothing Then Exit Do
                    Dim length As Integer = head(4) * 256 + head(5)
                    If length < 2 Then Exit Do
                    Dim pdu As Byte() = ReadExact(stream, length - 1)
                    If pdu Is Nothing Then Exit Do
                    Dim answer As Byte()
                    SyncLock Lock
                        answer = Respond(pdu)
                    End SyncLock
                    Dim frame(6 + answer.Length) As Byte
                    frame(0) = head(0) : frame(1) = head(1) ' transaction id
                    frame(4) = CByte((answer.Length + 1) >> 8) : frame(5) = CByte((answer.Length + 1) And &HFF)
                    frame(6) = head(6) ' unit id
                    Array.Copy(answer, 0, frame, 7, answer.Length)
                    stream.Write(frame, 0, frame.Length)
                Loop
            End Using
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Function ReadExact(stream As NetworkStream, count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim got As Integer = 0
        While got < count
            Dim n As Integer = stream.Read(buffer, got, count - got)
            If n = 0 Then Return Nothing
            got += n
        End While
        Return buffer
    End Function

    Private Function Word(b As Byte(), i As Integer) As Integer
        Return b(i) * 256 + b(i + 1)
    End Function

    Private Function Echo(pdu As Byte()) As Byte()
        Return New Byte() {pdu(0), pdu(1), pdu(2), pdu(3), pdu(4)}
    End Function

    Private Function Fault(fc As Byte, code As Byte) As Byte()
        Return New Byte() {CByte(fc Or &H80), code}
    End Function

    Function Respond(pdu As Byte()) As Byte()
        Dim fc As Byte = pdu(0)
        Try
            Select Case fc
                Case 1, 2
                    Dim start As Integer = Word(pdu, 1), count As Integer = Word(pdu, 3)
                    If count < 1 OrElse count > 2000 Then Return Fault(fc, 3)
                    If start + count > 65536 Then Return Fault(fc, 2)
                    Dim bits As Boolean() = If(fc = 1, Coils, Inputs)
                    Dim r(1 + (count + 7) \ 8) As Byte
                    r(0) = fc : r(1) = CByte((count + 7) \ 8)
                    For i As Integer = 0 To count - 1
                        If bits(start + i) Then r(2 + i \ 8) = CByte(r(2 + i \ 8) Or (1 << (i Mod 8)))
                    Next
                    Return r

                Case 3, 4
                    Dim start As Integer = Word(pdu, 1), count As Integer = Word(pdu, 3)
                    If count < 1 OrElse count > 125 Then Return Fault(fc, 3)
                    If start + count > 65536 Then Return Fault(fc, 2)
                    Dim regs As UShort() = If(fc = 3, HoldingRegisters, InputRegisters)
                    Dim r(1 + count * 2) As Byte
                    r(0) = fc : r(1) = CByte(count * 2)
                    For i As Integer = 0 To count - 1
                        r(2 + 2 * i) = CByte(regs(start + i) >> 8)
                        r(3 + 2 * i) = CByte(regs(start + i) And &HFF)
                    Next
                    Return r

                Case 5
                    Dim value As Integer = Word(pdu, 3)
                    If value <> &HFF00 AndAlso value <> 0 Then Return Fault(fc, 3)
                    Coils(Word(pdu, 1)) = (value = &HFF00)
                    Return Echo(pdu)

                Case 6
                    HoldingRegisters(Word(pdu, 1)) = CUShort(Word(pdu, 3))
                    Return Echo(pdu)

                Case 15
                    Dim start As Integer = Word(pdu, 1), count As Integer = Word(pdu, 3)
                    If count < 1 OrElse count > 1968 OrElse pdu(5) <> (count + 7) \ 8 Then Return Fault(fc, 3)
                    If start + count > 65536 Then Return Fault(fc, 2)
                    For i As Integer = 0 To count - 1
                        Coils(start + i) = (pdu(6 + i \ 8) And (1 << (i Mod 8))) <> 0
                    Next
                    Return Echo(pdu)

                Case 16
                    Dim start As Integer = Word(pdu, 1), count As Integer = Word(pdu, 3)
                    If count < 1 OrElse count > 123 OrElse pdu(5) <> count * 2 Then Return Fault(fc, 3)
                    If start + count > 65536 Then Return Fault(fc, 2)
                    For i As Integer = 0 To count - 1
                        HoldingRegisters(start + i) = CUShort(Word(pdu, 6 + 2 * i))
                    Next
                    Return Echo(pdu)

                Case 20
                    ' Sub-requests of 7 bytes: reference type 6, file, record, length (words).
                    Dim byteCount As Integer = pdu(1)
                    If byteCount < 7 OrElse byteCount > &HF5 OrElse byteCount Mod 7 <> 0 Then Return Fault(fc, 3)
                    Dim r As New List(Of Byte) From {fc, 0}
                    For p As Integer = 2 To 1 + byteCount Step 7
                        If pdu(p) <> 6 Then Return Fault(fc, 2)
                        Dim fileNo As Integer = Word(pdu, p + 1), recordNo As Integer = Word(pdu, p + 3)
                        Dim count As Integer = Word(pdu, p + 5)
                        Dim words As UShort() = Nothing
                        Records.TryGetValue(fileNo & ":" & recordNo, words)
                        If r.Count + 2 * count > &HF5 Then Return Fault(fc, 2) ' answer too long for one frame
                        r.Add(CByte((1 + 2 * count) And &HFF))
                        r.Add(6)
                        For i As Integer = 0 To count - 1
                            Dim w As Integer = If(words IsNot Nothing AndAlso i < words.Length, words(i), 0)
                            r.Add(CByte(w >> 8)) : r.Add(CByte(w And &HFF))
                        Next
                    Next
                    r(1) = CByte(r.Count - 2)
                    Return r.ToArray()

                Case Else
                    Return Fault(fc, 1)
            End Select
        Catch ex As IndexOutOfRangeException
            Return Fault(fc, 3) ' request shorter than its function needs
        End Try
    End Function

End Module
