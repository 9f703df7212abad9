''' <summary>
''' The program's hidden strings. Every spelling the code uses (StringTable.GetString,
''' StringTable.StringTable.GetString, StringResources.StringTable.GetString, NumberText, Value,
''' AZASnYCh9yq) comes here and answers the code's own placeholder "$Lang[N]"; no text is decoded.
''' </summary>
Public Class StringTable

    Public Shared ReadOnly Property StringTable As StringTable
        Get
            Return Nothing
        End Get
    End Property

    Public Shared Function GetString(id As Integer) As String
        Return "$Lang[" & id & "]"
    End Function

    Public Shared Function NumberText(id As Integer) As String
        Return GetString(id)
    End Function

    Public Shared Function Value(id As Integer) As String
        Return GetString(id)
    End Function

    Public Shared Function AZASnYCh9yq(id As Integer) As String
        Return GetString(id)
    End Function

End Class
