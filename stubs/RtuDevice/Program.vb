' Stand-in for the RTU device: command line and start values of the Modbus TCP slave.
' Usage: RtuDevice.exe <port> [file] [name=value ...]
'   name=value sets one start value: 00001=1 (coil), 10003=1 (discrete input),
'   30001=-2 (input register), 40001=5 (holding register); six-digit forms (400001) too.
'   The file holds one such assignment a line, or a record line "file <fileNo> <recordNo> <word> ...";
'   '#' starts a comment. Words and values are decimal or 0x hex.
Module Program

    Function Main(args As String()) As Integer
        Dim port As Integer
        If args.Length < 1 OrElse Not Integer.TryParse(args(0), port) OrElse port < 0 OrElse port > 65535 Then
            Console.Error.WriteLine("usage: RtuDevice.exe <port> [file] [name=value ...]")
            Return 2
        End If
        Try
            For i As Integer = 1 To args.Length - 1
                If args(i).Contains("=") Then
                    Assign(args(i))
                Else
                    LoadFile(args(i))
                End If
            Next
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 2
        End Try

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Server.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)
        listener.Start()
        AddHandler Console.CancelKeyPress, Sub(sender, e)
                                               e.Cancel = True
                                               listener.Stop()
                                           End Sub
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Console.Out.Flush()

        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As Exception
                Exit Do ' the listener was stopped
            End Try
            Dim t As New Thread(Sub() Slave.Serve(client))
            t.IsBackground = True
            t.Start()
        Loop
        Return 0
    End Function

    Sub LoadFile(path As String)
        For Each raw As String In File.ReadAllLines(path)
            Dim line As String = raw
            If line.Contains("#") Then line = line.Substring(0, line.IndexOf("#"c))
            line = line.Trim()
            If line = "" Then Continue For
            Dim parts As String() = line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If parts(0).ToLower() = "file" Then
                If parts.Length < 3 Then Throw New FormatException("bad record line: " & raw)
                Dim words(parts.Length - 4) As UShort
                For k As Integer = 3 To parts.Length - 1
                    words(k - 3) = ToWord(ParseNumber(parts(k)), raw)
                Next
                Slave.Records(CInt(ParseNumber(parts(1))) & ":" & CInt(ParseNumber(parts(2)))) = words
            Else
                Assign(line)
            End If
        Next
    End Sub

    ' "40001=5": the first digit picks the table, the rest is the 1-based number.
    Sub Assign(text As String)
        Dim parts As String() = text.Split("="c)
        If parts.Length <> 2 Then Throw New FormatException("bad assignment: " & text)
        Dim name As String = parts(0).Trim()
        If name.Length < 5 Then name = name.PadLeft(5, "0"c)
        Dim number As Integer
        If name.Length > 6 OrElse Not Integer.TryParse(name.Substring(1), number) OrElse number < 1 OrElse number > 65536 Then
            Throw New FormatException("bad address: " & text)
        End If
        Dim value As Long = ParseNumber(parts(1).Trim())
        Dim address As Integer = number - 1
        Select Case name(0)
            Case "0"c : Slave.Coils(address) = (value <> 0)
            Case "1"c : Slave.Inputs(address) = (value <> 0)
            Case "3"c : Slave.InputRegisters(address) = ToWord(value, text)
            Case "4"c : Slave.HoldingRegisters(address) = ToWord(value, text)
            Case Else : Throw New FormatException("bad address: " & text)
        End Select
    End Sub

    Function ParseNumber(text As String) As Long
        If text.ToLower().StartsWith("0x") Then Return Convert.ToInt64(text.Substring(2), 16)
        Return Long.Parse(text)
    End Function

    ' A 16-bit word given as -32768..65535; negatives are stored as two's complement.
    Function ToWord(value As Long, text As String) As UShort
        If value < -32768 OrElse value > 65535 Then Throw New FormatException("value out of range: " & text)
        Return CUShort(value And &HFFFF)
    End Function

End Module
