Imports System
Imports System.Data.OleDb
Imports System.Data
Imports Microsoft.Win32
Imports System.Threading

Module AppState
#Region " ACCESO A DATOS "

    'Define archivo ADO.net
    Public ConnectionPrefix As String = StringResolver.GetString(-780144314)
    'Variables para conexion de acceso a datos
    Public PrimaryConnection As OleDb.OleDbConnection
    Public SecondaryConnection As OleDb.OleDbConnection
    'Variables globales para realizar la conexion
    Public UserName As String
    Public Password As String
    'Crea el objeto DataReader para almacenar los datos leídos de la BD
    Public PrimaryReader As OleDbDataReader
    Public SecondaryReader As OleDbDataReader
    'El DataReader que llena ExecuteReader, con otro nombre
    Public ReadOnly Property Reader() As OleDbDataReader
        Get
            ' Reader is PrimaryReader under another name, so code that reads either one sees the
            ' same result set, and closing one closes both.
            Return PrimaryReader
        End Get
    End Property

    Public RetryCount As Integer
    Public DatabasePath As String
    Public ReportFolder As String
    Public LastError As String

    Public BackupFolder As String
    Public BackupFile As String
    Public IsLoggingEnabled As Boolean

    Public Balance As Decimal = 0
    Public Attempts As Integer = 0

    Public LastUpdate As DateTime
    Public LastCheck As DateTime

    Public MaxRows As Integer

    Public IsDirty As Boolean = False

    ''' <summary>
    ''' ActivateProduct's Load sets this to 2 when Timeout is above 0 and to 1 otherwise. An
    ''' accepted full-licence key sets it back to 1.
    ''' </summary>
    Public [Step] As Integer = 1
    Public TemplateName As String
    ''' <summary>
    ''' A value above 0 marks an expired trial. Otherwise its negation is the days left, so -5 shows
    ''' as 5 trial days left.
    ''' </summary>
    Public Timeout As Integer

    Public IsEnabled As Boolean = True
    Public PageSize As Integer

    Public Encryptor As New StringEncryptor

    ''' <summary>
    ''' ActivateProduct stores an accepted activation key in this settings file through
    ''' SetStoredValue.
    ''' </summary>
    Public Config As New XmlSettingsFile(StringResolver.GetString(-780144346))

    Public Language As String
    Public Version As Integer
#End Region

#Region " OPERACIONES INTERNAS DEL GRUPO "

    Public Structure IntPair
        Public Low As Integer
        Public High As Integer
    End Structure

    Public Structure NameBuffer
        ''' <summary>
        ''' VBFixedArray(30) gives upper bound 30, which is 31 slots, but it only describes the size
        ''' for file I/O. Names stays Nothing until it is allocated.
        ''' </summary>
        <VBFixedArray(30)> Public Names() As String
    End Structure

    'Manejar varchars
    Public Structure TableRecord
        Public Flags As Short
        Public Entries() As NameBuffer
    End Structure

#End Region

#Region " OPERACIONES CON TODO EL GRUPO GENERAL "

    Public IsInitialized As Boolean = False
    Public Title As String = String.Empty

#End Region

#Region " VARIABLES GLOBALES DE OPCIONALIDAD (EXTRAS POR PARAMETRIZACION) "


    Public ShowWarnings As Boolean = True
    Public ShowDialogs As Boolean = True
    Public AutoSave As Boolean = True
    Public AutoRefresh As Boolean = True
    ''' <summary>
    ''' When False, EditOccup's Load disables its close button.
    ''' </summary>
    Public AllowEdits As Boolean = True
    Public IsReadOnly As Boolean = False

#End Region

End Module
