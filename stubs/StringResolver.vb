' Stand-in for the program's hidden string table, which is not part of the source.
' GetString(id) returns the id's own text, CStr(id), for every id: there is no table and no decoding.
Public NotInheritable Class StringResolver

    Public Shared Function GetString(ByVal id As Integer) As String
        Return CStr(id)
    End Function

End Class
