Imports System.IO

''' <summary>
''' Holds the entry point, the activation-key generator and checker, and small helpers. The key
''' checks, GenerateDateCode and ParseExpiryDate share one layout of the date block, so they must
''' change together.
''' </summary>
Module LicenseChecker

    <STAThread>
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.Run(Startup.DefInst)
    End Sub

    ''' <summary>
    ''' Validates an activation key. Returns 0 when the key is invalid, 1 for a key of the
    ''' special kind (also sets AppState.Timeout) and 2 for a valid license key.
    ''' </summary>
    ''' <param name="activationKey"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ValidateActivation(ByVal activationKey As String) As Integer
        Try

            ' PageSize starts at 1 on every call, so the special-key return and every rejection
            ' leave it at 1. Only a fully accepted license key changes it below.
            AppState.PageSize = 1

            ' A non-numeric mode value makes CInt throw, which lands in the catch and rejects the
            ' key.
            Dim activationMode As Integer = CInt(AppState.Config.ReadValue(StringResolver.GetString(-780211741), False))
            Dim licenseType As String = AppState.Config.ReadValue(StringResolver.GetString(-780209847), False)

            ' In mode 1 the argument is ignored. A new key is built from random parts and the
            ' current date, saved to the config, and then checked by the same rules below.
            If activationMode = 1 Then
                Dim today As String = Format(Now, StringResolver.GetString(-780212497))
                Dim prefix As String = StringResolver.GetString(-780144329)
                ' Each half is a random multiple of 19 (then 11) below 35111, written in hex and
                ' left-padded to five digits. 35110 fits in four hex digits, so the pad keeps both
                ' halves at a fixed width; for example 1900 gives 0076C.
                Dim firstPart As String = Hex(GenerateRandomMultiple(35111, 19, 5)).PadLeft(5, "0"c).ToString
                Dim secondPart As String = Hex(GenerateRandomMultiple(35111, 11, 5)).PadLeft(5, "0"c).ToString
                ' The generated key joins a resolved prefix, a random multiple of 7 below 9999,
                ' the ten hex digits of both halves and GenerateDateCode's block, with a resolved
                ' separator between the groups.
                activationKey = StringResolver.GetString(-780144324) & GenerateRandomMultiple(9999, 7, 4) & StringResolver.GetString(-780223739) & firstPart & secondPart & StringResolver.GetString(-780223739) & GenerateDateCode()
                AppState.Config.SetStoredValue(StringResolver.GetString(-780211757), activationKey, False)
            End If

            'Check format
            Dim parts As String() = activationKey.Split("-"c)

            If parts(0) <> StringResolver.GetString(-780142898) Then
                MsgBox(StringResolver.GetString(-780142893))
                Return 0
            End If

            ' The hex block is padded to ten digits and split into two five-digit halves, which
            ' must be multiples of 19 and 11. For example 0076C0029F gives 1900 and 671, and both
            ' pass. Non-hex text makes Convert throw, and the catch rejects the key.
            If parts(1) = StringResolver.GetString(-780142931) Then
                Dim firstPart As String = Convert.ToInt32(parts(2).PadLeft(10, "0"c).Substring(0, 5), 16).ToString
                Dim secondPart As String = Convert.ToInt32(parts(2).PadLeft(10, "0"c).Substring(5), 16).ToString
                If CDec(firstPart) Mod 19 > 0 Then
                    MsgBox(StringResolver.GetString(-780142893))
                    Return 0
                End If

                If CDec(secondPart) Mod 11 > 0 Then
                    MsgBox(StringResolver.GetString(-780142893))
                    Return 0
                End If

                Dim expiryDate As Date = ParseExpiryDate(parts(3))
                ' Timeout is the day count from the parsed date up to now. It is positive once
                ' that date has passed and negative before it.
                AppState.Timeout = CInt(DateDiff(DateInterval.Day, expiryDate, Now))

                Return 1
            End If

            If parts(1) <> StringResolver.GetString(-780142931) Then
                ' The configured license type picks the rule for parts(1). One type needs a
                ' multiple of 7 plus the same 19 and 11 hex checks, another needs only a multiple
                ' of 13, and any other type is rejected. A non-numeric parts(1) throws and is
                ' caught.
                If licenseType = StringResolver.GetString(-780209828) Then
                    'Check client license type
                    If CDec(parts(1)) Mod 7 > 0 Then
                        MsgBox(StringResolver.GetString(-780142893))
                        Return 0
                    End If

                    Dim firstPart As String = Convert.ToInt32(parts(2).PadLeft(10, "0"c).Substring(0, 5), 16).ToString
                    Dim secondPart As String = Convert.ToInt32(parts(2).PadLeft(10, "0"c).Substring(5), 16).ToString


                    If CDec(firstPart) Mod 19 > 0 Then
                        MsgBox(StringResolver.GetString(-780142893))
                        Return 0
                    End If

                    If CDec(secondPart) Mod 11 > 0 Then
                        MsgBox(StringResolver.GetString(-780142893))
                        Return 0
                    End If
                ElseIf licenseType = StringResolver.GetString(-780214660) Then
                    'Check client license type
                    If CDec(parts(1)) Mod 13 > 0 Then
                        MsgBox(StringResolver.GetString(-780142893))
                        Return 0
                    End If

                Else
                    MsgBox(StringResolver.GetString(-780142893))
                    Return 0
                End If

            End If

            If Not IsDate(ParseExpiryDate(parts(3))) Then
                MsgBox(StringResolver.GetString(-780142893))
                Return 0
            End If


            Dim targetDate As Date = ParseExpiryDate(parts(3))

            'A date in the future is rejected
            If DateDiff(DateInterval.Day, Now, targetDate) > 0 Then
                MsgBox(StringResolver.GetString(-780142893))
                Return 0
            End If

            ' Characters 5 and 9 of the date block are read as one two-digit number that must be a
            ' multiple of 3. GenerateDateCode puts the digits of its random multiple of 3 there: 1
            ' and 2 give 12 and pass, while 1 and 3 give 13 and fail.
            If CDec(parts(3).Chars(5) & parts(3).Chars(9)) Mod 3 > 0 Then
                MsgBox(StringResolver.GetString(-780142893))
                Return 0
            End If


            ' Character 4 of the date block selects the page size. GenerateDateCode places the
            ' same resolved code that maps to 2 in that position.
            If parts(3).Chars(4).ToString = StringResolver.GetString(-780142928) Then
                AppState.PageSize = 0
            ElseIf parts(3).Chars(4).ToString = StringResolver.GetString(-780142920) Then
                AppState.PageSize = 25
            ElseIf parts(3).Chars(4).ToString = StringResolver.GetString(-780210960) Then
                AppState.PageSize = 100
            ElseIf parts(3).Chars(4).ToString = StringResolver.GetString(-780143040) Then
                AppState.PageSize = 2
            Else
                AppState.PageSize = 1
                MsgBox(StringResolver.GetString(-780142893))
                Return 0
            End If

            Return 2


        Catch ex As Exception
            MsgBox(StringResolver.GetString(-780142893))
        End Try

        Return 0

    End Function

    ''' <summary>
    ''' Returns -1 when the file under the system directory is missing, and 0 once it has been read
    ''' to the end; the lines are read but not kept. An exception is logged, and the function then
    ''' returns its default of 0.
    ''' </summary>
    Public Function ReadSystemDirectoryFile() As Integer


        Try
            Dim filePath As String = Environment.SystemDirectory & StringResolver.GetString(-780211736)
            Dim exists As Boolean = OleDbHelper.FileExists(filePath)
            If exists = False Then Return -1
            Dim reader As StreamReader = New StreamReader(Environment.SystemDirectory & StringResolver.GetString(-780211736))


            Dim line As String
            Do
                line = reader.ReadLine()
            Loop While Not line Is Nothing

            reader.Close()

            Return 0

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try


    End Function

    ''' <summary>
    ''' Rebuilds date text from an 11-character code by taking characters 6, 1, 2, 7, 3, 10, 8 and
    ''' 0, with a resolved separator inserted twice. This reverses GenerateDateCode's scattering. A
    ''' shorter code, or text that CDate cannot read, is logged and gives the default DateTime.
    ''' </summary>
    Public Function ParseExpiryDate(ByVal code As String) As DateTime

        Try
            'Build the date from the code
            Dim dateText As String = code.Chars(6) & code.Chars(1) & StringResolver.GetString(-780144137) & code.Chars(2) & code.Chars(7) & StringResolver.GetString(-780144137) & code.Chars(3) & code.Chars(10) & code.Chars(8) & code.Chars(0)
            Return CDate(dateText)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Function

    ''' <summary>
    ''' Picks a random value from 0 to maxValue - 1 and rounds it down to a multiple of divisor:
    ''' 1910 with divisor 19 drops remainder 10 and gives 1900. Results shorter than width are
    ''' left-padded with spaces, and then one resolved string is replaced in them. Any exception
    ''' returns an empty string.
    ''' </summary>
    Private Function GenerateRandomMultiple(ByVal maxValue As Integer, ByVal divisor As Integer, ByVal width As Integer) As String
        Try
            Dim random As New Random
            Dim remainder As Integer

            Dim value As Integer = random.Next(maxValue)

            remainder = Convert.ToInt32(CDec(value) Mod divisor)
            Dim result As Integer
            result = value - remainder
            'Pad the number to the requested width
            Dim padded As String

            If result.ToString.Length < width Then
                padded = Space(width - result.ToString.Length) + result.ToString
                padded = Replace(padded, StringResolver.GetString(-780213084), StringResolver.GetString(-780212037))
            Else
                padded = result.ToString
            End If

            Return padded

        Catch ex As Exception
            Return String.Empty
        End Try

    End Function

    ''' <summary>
    ''' When AppState.IsInitialized is set, access is granted only if AppState.Title contains
    ''' hostName or a resolved marker, ignoring case. Otherwise the message is shown when requested
    ''' and False is returned. Uninitialized state grants access, an empty hostName matches because
    ''' InStr returns 1 for it, and exceptions are logged and deny access.
    ''' </summary>
    Public Function CheckHostAccess(ByVal hostName As String, ByVal showMessage As Boolean) As Boolean
        Try
            'License check
            If AppState.IsInitialized Then
                If InStr(1, AppState.Title, hostName, CompareMethod.Text) > 0 Or InStr(1, AppState.Title, StringResolver.GetString(-780209598), CompareMethod.Text) > 0 Then
                    Return True
                Else
                    If showMessage Then
                        MsgBox(StringResolver.GetString(-780143032))
                    End If
                    Return False
                End If
            Else
                Return True
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds the 11-character date block. Characters 9, 1, 3 and 6 of the formatted date fill
    ''' slots 0 to 3, and the resolved page-size code takes slot 4. The two digits of a random
    ''' multiple of 3 below 99 go to slots 5 and 9, and date characters 0, 4, 8 and 7 fill the rest.
    ''' Date characters 2 and 5 are dropped.
    ''' </summary>
    Private Function GenerateDateCode() As String

        Try

            Dim today As String = Format(Now, StringResolver.GetString(-780212497))
            Dim randomDigits As String = GenerateRandomMultiple(99, 3, 2)
            Dim userCode As String = StringResolver.GetString(-780143040)

            Return today.Chars(9) & today.Chars(1) & today.Chars(3) & today.Chars(6) & userCode & randomDigits.Chars(0) & today.Chars(0) & today.Chars(4) & today.Chars(8) & randomDigits.Chars(1) & today.Chars(7)

        Catch ex As Exception
            Return String.Empty
        End Try


    End Function


End Module

''' <summary>
''' A DataGridView column whose cells are CalendarCell instances; the constructor supplies one as
''' the template.
''' </summary>
Public NotInheritable Class CalendarColumn
    Inherits DataGridViewColumn

    Public Sub New()
        MyBase.New(New CalendarCell())
    End Sub

    Public Overrides Property [CellTemplate]() As DataGridViewCell
        Get
            Return MyBase.CellTemplate
        End Get
        Set(ByVal value As DataGridViewCell)
            ' Ensure that the cell used for the template is a CalendarCell. 
            If value IsNot Nothing AndAlso Not GetType(CalendarCell).IsAssignableFrom(value.[GetType]()) Then
                Throw New InvalidCastException(StringResolver.GetString(-780142982))
            End If
            MyBase.CellTemplate = value
        End Set
    End Property
End Class

Public NotInheritable Class DatabaseInstaller

    Private scriptText As String
    Private connectionString As String
    Private dataReader As SqlClient.SqlDataReader
    Private connection As SqlClient.SqlConnection
    Private command As SqlClient.SqlCommand

    ''' <summary>
    ''' Connects to serverName with either integrated security or the given user and password. It
    ''' then runs one statement built from databaseName and the start-up folder, returning True only
    ''' when every step succeeds and False after a logged failure.
    ''' </summary>
    Public Function TryRunSetup(ByVal databaseName As String, ByVal serverName As String, ByVal integratedSecurity As Boolean, ByVal userName As String, ByVal password As String) As Boolean 'must create database to existing sql server

        Try

            Dim attempt As Integer = 0

            connectionString = StringResolver.GetString(-780149959) & serverName & StringResolver.GetString(-780144595)

            If integratedSecurity = True Then
                connectionString &= StringResolver.GetString(-780150565)
            Else
                connectionString &= StringResolver.GetString(-780150534) & userName & StringResolver.GetString(-780150643) & password
            End If


            connection = New SqlClient.SqlConnection(connectionString)

            connection.Open()

            Dim sqlText As String = StringResolver.GetString(-780150630) & databaseName & StringResolver.GetString(-780150606) & Application.StartupPath & StringResolver.GetString(-780150705) & Application.StartupPath & StringResolver.GetString(-780214723) & databaseName & StringResolver.GetString(-780150762) & Application.StartupPath & StringResolver.GetString(-780214723) & databaseName & StringResolver.GetString(-780150725)

            ExecuteCommand(serverName, sqlText)


            connection.Close()

            ' Clearing the field after Close lets Finally skip Dispose on success; on failure,
            ' Finally disposes the connection that is still referenced.
            connection = Nothing

            Return True

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        Finally
            If connection IsNot Nothing Then
                connection.Dispose()
                connection = Nothing
            End If
        End Try

        Return False

    End Function

    ''' <summary>
    ''' Runs commandText on the shared connection field, so TryRunSetup must open it first. A
    ''' SqlException is logged and rethrown, and TryRunSetup's catch logs it again before returning
    ''' False.
    ''' </summary>
    Private Sub ExecuteCommand(ByVal serverName As String, ByVal commandText As String)

        command = New SqlClient.SqlCommand(commandText, connection)

        Try

            command.ExecuteNonQuery()

        Catch ex As SqlClient.SqlException


            ErrorLogger.LogException(ex, True)
            Throw

        End Try


    End Sub

    ''' <summary>
    ''' Reads a file from the start-up folder, trims each line, drops blank lines and appends a
    ''' resolved separator after each remaining line. Any exception gives an empty string.
    ''' </summary>
    Private Function ReadScriptFile(ByVal fileName As String) As String

        Try

            Dim reader As New StreamReader(Application.StartupPath & StringResolver.GetString(-780214723) & fileName)

            Dim script As String = String.Empty

            Dim line As String = reader.ReadLine()
            Do While Not line Is Nothing
                line = line.Trim
                If line.Length > 0 Then
                    script &= line & StringResolver.GetString(-780150324)
                End If
                line = reader.ReadLine()
            Loop
            reader.Close()

            Return script


        Catch ex As Exception
            Return String.Empty
        End Try

    End Function

End Class
