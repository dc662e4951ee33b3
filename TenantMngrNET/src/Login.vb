''' <summary>
''' Login form that checks a typed user name and password against a database and records the result
''' in shared AppState. Confirm encrypts the password, builds a query from name and encrypted value,
''' runs it via OleDbHelper, then reads AppState.PrimaryReader: a returned row sets IsDirty True and
''' Title to a decrypted column, otherwise the user is warned. DefInst hands out one shared
''' instance, rebuilt once disposed.
''' </summary>
Public Class Login
    Private Shared _default As Login
    Private Shared _instancebeingcreated As Boolean

    Public Shared Property DefInst() As Login
        Get
            ' A closed form is disposed, so this recreates it instead of returning a dead
            ' instance; every access also restores and raises the window.
            If _default Is Nothing OrElse _default.IsDisposed Then
                _instancebeingcreated = True
                _default = New Login
                _instancebeingcreated = False
            End If
            With _default
                .WindowState = FormWindowState.Normal
                .BringToFront()
            End With
            Return _default
        End Get
        Set(ByVal value As Login)
            _default = value
        End Set
    End Property

#Region "Clickers"
    Private Sub MyXPButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyXPButton2.Click
        ' Clearing IsDirty marks cancel as a failed login for later readers of AppState.
        AppState.IsDirty = False
        Login.DefInst.Close()
    End Sub

    Private Sub MyXPButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyXPButton1.Click
        Try

            ' Reset first so a failed query or exception leaves the user not logged in.
            AppState.IsDirty = False
            Dim passwordenc As String
            passwordenc = StringEncryptor.EncryptTripleDes(TextBox2.Text)
            passwordenc = passwordenc.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848))

            Dim myselstring As String
            ' Doubling single quotes keeps the user name inside the SQL string literal.
            myselstring = StringResolver.GetString(-780210839) & TextBox1.Text.Replace("'", "''") & StringResolver.GetString(-780210916) & passwordenc & StringResolver.GetString(-780210893)
            OleDbHelper.ExecuteReader(myselstring)


            If AppState.PrimaryReader.IsClosed = False Then
                ' With several matching rows, Title ends with the last row's value.
                Do While AppState.PrimaryReader.Read() = True
                    AppState.IsDirty = True
                    AppState.Title = StringEncryptor.DecryptTripleDes(AppState.PrimaryReader.Item(StringResolver.GetString(-780210888)).ToString)
                Loop
                AppState.PrimaryReader.Close()
            Else
                AppState.IsDirty = False
                AppState.Title = String.Empty
            End If

            If AppState.IsDirty = True Then
                Login.DefInst.Close()
            Else
                MsgBox(StringResolver.GetString(-780213545), MsgBoxStyle.Exclamation)
                TextBox2.Text = String.Empty
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
#End Region

    Private Sub Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            TextBox1.Text = String.Empty
            TextBox2.Text = String.Empty
            TextBox1.Focus()
        Catch ex As Exception

        End Try
    End Sub
End Class
