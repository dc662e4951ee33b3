' Stand-in part: turns the Access SQL forms that the program's plain SQL uses into SQLite SQL,
' for System.Data.OleDb's stand-in (OleDb.vb). Every translation it makes:
'   1. DELETE * FROM t          -> DELETE FROM t            (ManageProperty, ManageInventory, ManageUnits)
'   2. #12/15/2024#, #12/15/2024 4:38:00 PM#  -> '2024-12-15', '2024-12-15 16:38:00'
'                                                            (ApplyCharges, EditOccup)
'   3. '12/15/2024', '2024-12-15' and the same with a time: a quoted text that is a whole date
'      (month/day/year or year-month-day) is written the same way, so that dates stored as text
'      read back as dates and compare in order  (EditOccup, LeaseRenewal, MoveTenantIn,
'      MoveTenantOut, ManageWorkOrder, export)
'   4. dbo.Properties, dbo.SSCU.Code  -> Properties, SSCU.Code (the owner prefix; EditProperty)
' A date is written as 'yyyy-MM-dd' at midnight and as 'yyyy-MM-dd HH:mm:ss' otherwise.
' Nothing else is changed: [bracketed names], count(...) AS x and SELECT *, x run in SQLite as
' they are; other SQL Server or Access forms (DECLARE, stored procedures, saved queries, a DELETE
' over several joined tables) are left alone and fail as SQLite errors.
Namespace Global.System.Data.OleDb

    Friend Module AccessSql

        Private ReadOnly DateForms As String() = {"M/d/yyyy", "M/d/yyyy H:mm", "M/d/yyyy H:mm:ss",
            "M/d/yyyy h:mm tt", "M/d/yyyy h:mm:ss tt", "yyyy-MM-dd", "yyyy-MM-dd HH:mm", "yyyy-MM-dd HH:mm:ss"}

        Public Function Translate(ByVal sql As String) As String
            Dim result As New Text.StringBuilder()
            Dim plain As New Text.StringBuilder()
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                If c <> "'"c AndAlso c <> "#"c AndAlso c <> "["c Then
                    plain.Append(c)
                    i += 1
                    Continue While
                End If
                ' The end of the quoted part; '' inside a text is a quote, not its end.
                Dim closer As Char = If(c = "["c, "]"c, c)
                Dim j As Integer = i + 1
                While j < sql.Length
                    If sql(j) = closer Then
                        If c = "'"c AndAlso j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then
                            j += 1
                        Else
                            Exit While
                        End If
                    End If
                    j += 1
                End While
                If j >= sql.Length Then Exit While
                result.Append(PlainPart(plain.ToString()))
                plain.Clear()
                Dim whole As String = sql.Substring(i, j - i + 1)
                Dim d As DateTime
                If c <> "["c AndAlso DateTime.TryParseExact(whole.Substring(1, whole.Length - 2).Trim(), DateForms,
                        Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then
                    whole = "'" & d.ToString(If(d.TimeOfDay = TimeSpan.Zero, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"),
                        Globalization.CultureInfo.InvariantCulture) & "'"
                End If
                result.Append(whole)
                i = j + 1
            End While
            ' An unclosed quote or # leaves the rest as it is.
            result.Append(PlainPart(plain.ToString())).Append(sql.Substring(i))
            Return result.ToString()
        End Function

        Private Function PlainPart(ByVal part As String) As String
            part = Text.RegularExpressions.Regex.Replace(part, "\bDELETE\s+\*\s*(?=FROM\b)", "DELETE ",
                Text.RegularExpressions.RegexOptions.IgnoreCase)
            Return Text.RegularExpressions.Regex.Replace(part, "\bdbo\.", "",
                Text.RegularExpressions.RegexOptions.IgnoreCase)
        End Function

    End Module

End Namespace
