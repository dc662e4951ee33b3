''' <summary>
''' Cuts the string just before the first match of each of two resolved markers in turn, appending
''' another resolved string after each cut.
''' </summary>
Module ConnectionStringCleaner

    Public Function TruncateAtMarkers(ByVal cadena As String) As String
        Dim posicion As Long = InStr(cadena, StringResolver.GetString(-780144194))
        If posicion > 0 Then
            ' InStr is 1-based, so a match at position 5 keeps the first 4 characters.
            cadena = Left(cadena, CInt(posicion) - 1) & StringResolver.GetString(-780213084)
        End If

        ' Searches the already shortened string.
        posicion = InStr(cadena, StringResolver.GetString(-780141250))
        If posicion > 0 Then
            cadena = Left(cadena, CInt(posicion) - 1) & StringResolver.GetString(-780213084)
        End If

        Return cadena
    End Function

End Module
