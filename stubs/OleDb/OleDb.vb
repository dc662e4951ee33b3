' Stand-in for System.Data.OleDb (Mono's throws NotImplementedException) over an Access database:
' the members the program calls, handing on to Mono.Data.Sqlite with a SQLite file in place of
' the .mdb. Connection string "Data Source=<file>" (other keys are ignored); the file must exist.
' SQL goes through AccessSql.Translate first. Readers give Access's types: declared INT columns,
' counts and AutoNumber keys as Integer, MONEY as Decimal (a MONEY holding an amount written as
' currency text, "$450.00", comes back as that amount, as Access's Currency column stores it),
' DOUBLE as Double, DATETIME as Date (a DATETIME holding text that is no date comes back as that
' text), BIT as Boolean, NULL as DBNull. Errors from SQLite surface as OleDbException.
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection

        Private _connectionString As String = String.Empty
        Friend Inner As Global.Mono.Data.Sqlite.SqliteConnection

        Public Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        Public Sub Open()
            Dim keys As New Common.DbConnectionStringBuilder()
            keys.ConnectionString = _connectionString
            Dim file As String = CStr(keys("Data Source"))
            ' WAL lets the primary connection write while the secondary one has a reader open. Every
            ' connection to the file must ask for it: Mono.Data.Sqlite sets the journal mode on Open.
            Inner = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & file & ";FailIfMissing=True;Journal Mode=Wal")
            Try
                Inner.Open()
            Catch ex As Global.Mono.Data.Sqlite.SqliteException
                Throw New OleDbException(ex.Message & " (" & file & ")", ex)
            End Try
        End Sub

        Public Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
        End Sub

    End Class

    Public NotInheritable Class OleDbCommand
        Implements IDisposable

        Private ReadOnly _text As String
        Private ReadOnly _connection As OleDbConnection
        Private _commandType As CommandType = CommandType.Text

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            _text = cmdText
            _connection = connection
        End Sub

        Public Property CommandType() As CommandType
            Get
                Return _commandType
            End Get
            Set(ByVal value As CommandType)
                _commandType = value
            End Set
        End Property

        Private Function Prepare() As Global.Mono.Data.Sqlite.SqliteCommand
            If _connection Is Nothing OrElse _connection.Inner Is Nothing Then
                Throw New InvalidOperationException("The connection is not open.")
            End If
            Return New Global.Mono.Data.Sqlite.SqliteCommand(AccessSql.Translate(_text), _connection.Inner)
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Try
                Return New OleDbDataReader(Prepare().ExecuteReader())
            Catch ex As Global.Mono.Data.Sqlite.SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Public Function ExecuteNonQuery() As Integer
            Try
                Using command As Global.Mono.Data.Sqlite.SqliteCommand = Prepare()
                    Return command.ExecuteNonQuery()
                End Using
            Catch ex As Global.Mono.Data.Sqlite.SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

    Public NotInheritable Class OleDbDataReader

        Private ReadOnly _inner As Global.Mono.Data.Sqlite.SqliteDataReader

        Friend Sub New(ByVal inner As Global.Mono.Data.Sqlite.SqliteDataReader)
            _inner = inner
        End Sub

        Public Function Read() As Boolean
            Try
                Return _inner.Read()
            Catch ex As Global.Mono.Data.Sqlite.SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Public ReadOnly Property IsClosed() As Boolean
            Get
                Return _inner.IsClosed
            End Get
        End Property

        Public Sub Close()
            _inner.Close()
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Dim ordinal As Integer = _inner.GetOrdinal(name)
                If ordinal < 0 Then Throw New IndexOutOfRangeException(name)
                Return Value(ordinal)
            End Get
        End Property

        Friend ReadOnly Property FieldCount() As Integer
            Get
                Return _inner.FieldCount
            End Get
        End Property

        Friend Function GetName(ByVal ordinal As Integer) As String
            Return _inner.GetName(ordinal)
        End Function

        Friend Function GetFieldType(ByVal ordinal As Integer) As Type
            Dim t As Type = _inner.GetFieldType(ordinal)
            Return If(t Is GetType(Long), GetType(Integer), t)
        End Function

        Friend Function Value(ByVal ordinal As Integer) As Object
            Dim v As Object
            Try
                v = _inner.GetValue(ordinal)
            Catch ex As FormatException
                v = _inner.GetString(ordinal)
            End Try
            ' Access has no 64-bit integers: counts and AutoNumber keys are Long (Integer here).
            If TypeOf v Is Long AndAlso CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue Then
                Return CInt(v)
            End If
            ' SQLite reads currency text in a MONEY column as 0; GetString gives the text (and throws
            ' for a number).
            If TypeOf v Is Decimal AndAlso CDec(v) = 0 Then
                Dim amount As Decimal
                Try
                    If Decimal.TryParse(_inner.GetString(ordinal), Globalization.NumberStyles.Currency, Globalization.CultureInfo.CurrentCulture, amount) Then Return amount
                Catch ex As InvalidCastException
                End Try
            End If
            Return v
        End Function

    End Class

    Public NotInheritable Class OleDbDataAdapter

        Private ReadOnly _selectCommand As OleDbCommand

        Public Sub New(ByVal selectCommand As OleDbCommand)
            _selectCommand = selectCommand
        End Sub

        ''' <summary>Adds the rows of the select command to the table, with a column per result column.</summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim reader As OleDbDataReader = _selectCommand.ExecuteReader()
            Try
                Dim columns(reader.FieldCount - 1) As DataColumn
                For i As Integer = 0 To reader.FieldCount - 1
                    Dim name As String = reader.GetName(i)
                    Dim n As Integer = 0
                    While Array.Exists(columns, Function(col) col IsNot Nothing AndAlso col.ColumnName = name & If(n = 0, "", CStr(n)))
                        n += 1
                    End While
                    name &= If(n = 0, "", CStr(n))
                    columns(i) = If(dataTable.Columns.Contains(name), dataTable.Columns(name), dataTable.Columns.Add(name, reader.GetFieldType(i)))
                Next
                Dim count As Integer = 0
                While reader.Read()
                    Dim row As DataRow = dataTable.NewRow()
                    For i As Integer = 0 To columns.Length - 1
                        row(columns(i)) = reader.Value(i)
                    Next
                    dataTable.Rows.Add(row)
                    count += 1
                End While
                Return count
            Finally
                reader.Close()
            End Try
        End Function

    End Class

    Public NotInheritable Class OleDbException
        Inherits Common.DbException

        Friend Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub

    End Class

End Namespace
