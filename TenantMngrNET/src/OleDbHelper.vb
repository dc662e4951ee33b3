Imports System
Imports System.Text
Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports Microsoft.Win32

''' <summary>
''' Keeps the shared OleDb connections and readers in AppState and runs SQL text against them.
''' Failures are logged and turned into Nothing, False or -1 return values instead of being thrown.
''' </summary>
Module OleDbHelper
    ''' <summary>
    ''' Replaces both shared connections with new ones to the database file at path, using
    ''' AppState.ConnectionPrefix and a resolved suffix. Two connections exist so that a primary and
    ''' a secondary reader can be open at the same time.
    ''' </summary>
    Public Sub OpenDatabaseFile(ByVal path As String)

        Try
            'abrir bd conexiones
            CloseConnections()

            AppState.PrimaryConnection = New System.Data.OleDb.OleDbConnection()
            AppState.PrimaryConnection.ConnectionString = AppState.ConnectionPrefix & path & StringResolver.GetString(-780144595)
            AppState.PrimaryConnection.Open() ' abre la conexion para base de datos local.

            AppState.SecondaryConnection = New System.Data.OleDb.OleDbConnection
            AppState.SecondaryConnection.ConnectionString = AppState.ConnectionPrefix & path & StringResolver.GetString(-780144595)
            AppState.SecondaryConnection.Open() 'segunda conexion abierta
        Catch ex As System.Data.OleDb.OleDbException
            ErrorLogger.LogException(ex, True)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Works like OpenDatabaseFile, except that path is used as the complete connection string.
    ''' </summary>
    Public Sub OpenConnections(ByVal path As String)

        Try
            'abrir bd conexiones
            CloseConnections()

            AppState.PrimaryConnection = New System.Data.OleDb.OleDbConnection()
            AppState.PrimaryConnection.ConnectionString = path
            AppState.PrimaryConnection.Open() ' abre la conexion para base de datos local.

            AppState.SecondaryConnection = New System.Data.OleDb.OleDbConnection
            AppState.SecondaryConnection.ConnectionString = path
            AppState.SecondaryConnection.Open() 'segunda conexion abierta
        Catch ex As System.Data.OleDb.OleDbException
            ErrorLogger.LogException(ex, True)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Runs a query on PrimaryConnection and leaves the open reader in AppState.PrimaryReader for
    ''' the caller to read and close. Returns True when the reader is open, and False after a logged
    ''' failure.
    ''' </summary>
    Public Function ExecuteReader(ByVal strSql As String) As Boolean

        Dim sqlcmb As System.Data.OleDb.OleDbCommand
        Try

            ' For one configured license type, a resolved substring in the SQL is replaced by
            ' another before it runs. ExecuteSecondaryReader and ExecuteNonQuery apply the same
            ' rewrite.
            If AppState.Config.ReadValue(StringResolver.GetString(-780209847), False) = StringResolver.GetString(-780214660) Then
                strSql = strSql.Replace(StringResolver.GetString(-780217111), StringResolver.GetString(-780210415))
            End If

            sqlcmb = New System.Data.OleDb.OleDbCommand(strSql, AppState.PrimaryConnection)

            ' The previous reader is closed first because a connection carries only one open
            ' reader, so a caller still reading it loses its rows.
            If Not IsNothing(AppState.PrimaryReader) Then
                If Not AppState.PrimaryReader.IsClosed Then
                    AppState.PrimaryReader.Close()
                End If
            End If
            AppState.PrimaryReader = sqlcmb.ExecuteReader

            If Not AppState.PrimaryReader.IsClosed Then
                Return True
            Else
                Return False
            End If
        Catch ex As OleDb.OleDbException
            If Not IsNothing(AppState.PrimaryReader) Then
                AppState.PrimaryReader.Close()
            End If
            sqlcmb = Nothing
            ErrorLogger.LogException(ex, True)
            Return False
        Catch ex As Exception
            If Not IsNothing(AppState.PrimaryReader) Then
                AppState.PrimaryReader.Close()
            End If
            sqlcmb = Nothing
            ErrorLogger.LogException(ex, True)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Fills a new DataTable named table_name and returns its default view. No SQL rewrite is
    ''' applied here, and Fill runs on PrimaryConnection, so PrimaryReader should be closed first.
    ''' Failures are logged and return Nothing.
    ''' </summary>
    Public Function FillDataView(ByVal strSql As String, ByVal table_name As String) As DataView
        Dim rs2 As OleDbDataAdapter
        Try

            Dim comando As New OleDb.OleDbCommand(strSql, AppState.PrimaryConnection)
            comando.CommandType = CommandType.Text
            rs2 = New OleDbDataAdapter(comando)
            Dim datatable1 As New DataTable(table_name)
            rs2.Fill(datatable1)

            Return datatable1.DefaultView

        Catch ex As System.Data.OleDb.OleDbException
            ErrorLogger.LogException(ex, True)
            Return Nothing
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            Return Nothing
        End Try


    End Function

    ''' <summary>
    ''' Mirrors ExecuteReader on SecondaryConnection and stores the reader in
    ''' AppState.SecondaryReader, so a second query can run while PrimaryReader is still being read.
    ''' </summary>
    Public Function ExecuteSecondaryReader(ByVal strSql As String) As Boolean

        Dim sqlcmb As System.Data.OleDb.OleDbCommand

        Try

            If AppState.Config.ReadValue(StringResolver.GetString(-780209847), False) = StringResolver.GetString(-780214660) Then
                strSql = strSql.Replace(StringResolver.GetString(-780217111), StringResolver.GetString(-780210415))
            End If

            sqlcmb = New System.Data.OleDb.OleDbCommand(strSql, AppState.SecondaryConnection)
            If Not IsNothing(AppState.SecondaryReader) Then
                If Not AppState.SecondaryReader.IsClosed Then
                    AppState.SecondaryReader.Close()
                End If
            End If

            AppState.SecondaryReader = sqlcmb.ExecuteReader

            If Not AppState.SecondaryReader.IsClosed Then
                Return True
            Else
                Return False
            End If
        Catch ex As OleDb.OleDbException
            If Not IsNothing(AppState.SecondaryReader) Then
                AppState.SecondaryReader.Close()
            End If
            sqlcmb = Nothing
            ErrorLogger.LogException(ex, True)
            Return False
        Catch ex As Exception
            If Not IsNothing(AppState.SecondaryReader) Then
                AppState.SecondaryReader.Close()
            End If
            sqlcmb = Nothing
            ErrorLogger.LogException(ex, True)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns the number of affected rows, or -1 after a logged failure. ADO.NET also reports -1
    ''' for statements other than inserts, updates and deletes, so callers testing for -1 treat
    ''' those the same way.
    ''' </summary>
    Public Function ExecuteNonQuery(ByVal strSql As String) As Integer

        Try

            If AppState.Config.ReadValue(StringResolver.GetString(-780209847), False) = StringResolver.GetString(-780214660) Then
                strSql = strSql.Replace(StringResolver.GetString(-780217111), StringResolver.GetString(-780210415))
            End If

            Dim rest As Integer
            Dim comando As New System.Data.OleDb.OleDbCommand(strSql, AppState.PrimaryConnection)
            rest = comando.ExecuteNonQuery()
            comando.Dispose()

            Return rest
        Catch ex As System.Data.OleDb.OleDbException
            ErrorLogger.LogException(ex, True)
            Return -1
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            Return -1
        End Try

    End Function

    Public Sub NoOperation(ByVal path As String)

    End Sub

    Public Sub SuppressErrors()
        On Error Resume Next
    End Sub

    ''' <summary>
    ''' Closes both connections and clears them. If PrimaryConnection is Nothing, the exception is
    ''' swallowed before SecondaryConnection is touched, which leaves SecondaryConnection as it was.
    ''' </summary>
    Public Sub CloseConnections()
        Try
            AppState.PrimaryConnection.Close()
            AppState.SecondaryConnection.Close()

            AppState.PrimaryConnection = Nothing
            AppState.SecondaryConnection = Nothing
        Catch
        End Try
    End Sub

#Region "Utilidades Archivo"
    ''' <summary>
    ''' File.Exists returns False instead of throwing for an empty, invalid or inaccessible path.
    ''' </summary>
    Public Function FileExists(ByRef NombreArchivo As String) As Boolean
        Try
            Return System.IO.File.Exists(NombreArchivo)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Reads a value under HKEY_LOCAL_MACHINE without write access. A missing key or value gives an
    ''' empty string, and a non-string value comes back as its text. Errors are logged and also give
    ''' an empty string.
    ''' </summary>
    Public Function ReadRegistryValue(ByVal clave As String, ByVal nombreValor As String) As String
        Try
            Dim regKey As RegistryKey
            Dim valor As String = String.Empty
            regKey = Registry.LocalMachine.OpenSubKey(clave, False)
            If regKey IsNot Nothing Then
                valor = regKey.GetValue(nombreValor, String.Empty).ToString()
                regKey.Close()
            End If
            Return valor
        Catch ex As Exception
            ErrorLogger.LogException(ex, False)
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Writes a string value under HKEY_LOCAL_MACHINE, and when the key does not exist nothing is
    ''' written and no error is raised. Failures, such as lacking permission to write there, are
    ''' logged and swallowed.
    ''' </summary>
    Public Sub WriteRegistryValue(ByVal clave As String, ByVal nombreValor As String, ByVal valor As String)
        Try
            Dim regKey As RegistryKey = Registry.LocalMachine.OpenSubKey(clave, True)
            If regKey IsNot Nothing Then
                regKey.SetValue(nombreValor, valor)
                regKey.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, False)
        End Try
    End Sub

End Module
