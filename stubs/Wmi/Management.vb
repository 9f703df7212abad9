' Stand-in for WMI (System.Management), which Mono lacks: answers the Win32_PhysicalMedia query from this machine's disks.
Namespace System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly _query As String

        Public Sub New(scope As String, queryString As String)
            _query = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            If _query.IndexOf("Win32_PhysicalMedia", StringComparison.OrdinalIgnoreCase) < 0 Then
                Throw New NotSupportedException("Only Win32_PhysicalMedia is answered: " & _query)
            End If
            Dim disks As New List(Of ManagementObject)
            If Directory.Exists("/sys/block") Then
                For Each dir As String In Directory.GetDirectories("/sys/block")
                    For Each serialFile As String In {Path.Combine(dir, "serial"), Path.Combine(dir, "device/serial")}
                        If File.Exists(serialFile) Then
                            Dim disk As New ManagementObject
                            disk.Properties("Tag") = "/dev/" & Path.GetFileName(dir)
                            disk.Properties("SerialNumber") = File.ReadAllText(serialFile).Trim()
                            disks.Add(disk)
                            Exit For
                        End If
                    Next
                Next
            End If
            Return New ManagementObjectCollection(disks)
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable(Of ManagementObject)

        Private ReadOnly _items As List(Of ManagementObject)

        Friend Sub New(items As List(Of ManagementObject))
            _items = items
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ManagementObject) Implements IEnumerable(Of ManagementObject).GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Dim value As Object = Nothing
                Properties.TryGetValue(propertyName, value)
                Return value
            End Get
        End Property
    End Class

End Namespace
