Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The RTU device stand-in, run as its own process on a free loopback port for one test, with a Modbus TCP
''' client (the HMI library's driver) to read back what the device holds.
''' </summary>
Public NotInheritable Class TestDevice
    Implements IDisposable

    Public ReadOnly Port As Integer
    Public ReadOnly Client As AdvancedHMIDrivers.ModbusTCPCom
    Private ReadOnly _process As Process

    ''' <summary>Starts the device with start values such as "40001=5" or a start-values file; port 0 takes a free one.</summary>
    Public Sub New(port As Integer, ParamArray startValues As String())
        If port = 0 Then
            Dim probe As New TcpListener(IPAddress.Loopback, 0)
            probe.Start()
            port = CType(probe.LocalEndpoint, IPEndPoint).Port
            probe.Stop()
        End If
        Me.Port = port
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RtuDevice.exe")
        _process = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & port & " " & String.Join(" ", startValues)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Dim line As String = _process.StandardOutput.ReadLine()
        If line Is Nothing OrElse Not line.StartsWith("listening") Then
            Throw New InvalidOperationException("device did not start: " & _process.StandardError.ReadToEnd())
        End If
        Client = New AdvancedHMIDrivers.ModbusTCPCom(Nothing) With {.IPAddress = "127.0.0.1", .TcpipPort = CUShort(port), .DisableSubscriptions = True}
    End Sub

    Public Function Read(address As String) As String
        Return Client.Read(address)
    End Function

    Public Sub Write(address As String, value As String)
        Client.Write(address, value)
    End Sub

    ''' <summary>Pumps the UI's messages until the condition holds or the time is up; returns the condition.</summary>
    Public Shared Function WaitFor(condition As Func(Of Boolean), Optional milliseconds As Integer = 5000) As Boolean
        Dim watch = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            If condition() Then Return True
            Threading.Thread.Sleep(20)
        Loop While watch.ElapsedMilliseconds < milliseconds
        Return condition()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Client.Dispose()
        If Not _process.HasExited Then _process.Kill()
        _process.Dispose()
    End Sub

End Class
