' Lets the user enter company details, late-fee settings, roll and fee dates and optional logon
' credentials, loading any saved values when the form opens and writing them back when Next is
' pressed. Every query goes through OleDbHelper, and results are then read from the shared
' AppState.PrimaryReader, so each read loop closes that reader before the next query runs.
' SaveDone validates the input, runs its statements in a fixed order, stops at the first one that
' reports -1, and then reloads the saved row into AppState. The shared DefInst property hands out
' one reusable instance and builds a new one once the old one is disposed.
Partial Public Class Setup_Wizard
    Dim intCurrentTab As Integer = 0
    Dim tabxMax As Integer = 5

#Region " Setup_Wizard "
    ''' <summary>
    ''' Holds the instance that DefInst returns; the setter can replace it with any form or with
    ''' Nothing, and Nothing makes the next Get build a fresh one.
    ''' </summary>
    Private Shared _defInst As Setup_Wizard
    Private Shared _createdNew As Boolean
#End Region

#Region " Constructor  "
    Public Sub New()
        MyBase.new()
        InitializeComponent()
    End Sub
#End Region

#Region " Public Property "
    Public Shared Property DefInst() As Setup_Wizard
        Get

            ' A disposed form cannot be shown again, so in that case a new instance is built
            ' rather than returning the dead one.
            If _defInst Is Nothing OrElse _defInst.IsDisposed Then
                ' no Default instance exists so we need to create a new one
                _createdNew = True
                Dim Dialog_Box As New Setup_Wizard()
                _defInst = Dialog_Box
                _createdNew = False
            End If
            ' This runs on every Get, not only on creation, so a minimized wizard is restored and
            ' raised each time it is fetched.
            With _defInst ' some simple ways to get the Form ready to use
                .WindowState = FormWindowState.Normal
                .BringToFront()
            End With
            Return _defInst ' return the ready-to-use Default instance 

        End Get
        Set(ByVal value As Setup_Wizard)
            _defInst = value
        End Set
    End Property
#End Region

#Region " Load Event "
    Private Sub Setup_Wizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors are ignored here; FillCombos already logs its own exceptions.
        On Error Resume Next
        FillCombos()
    End Sub

    ''' <summary>
    ''' Fills the state list, then, only when saved settings exist, copies the stored company, fee,
    ''' date and logon values into the controls, using three queries that run one after another on
    ''' the shared reader.
    ''' </summary>
    Private Sub FillCombos()
        Try
            StateCombo.Items.Clear()

            OleDbHelper.ExecuteReader(StringResolver.GetString(-780206908))
            If AppState.PrimaryReader.IsClosed = False Then      'Make sure that this Data reader connection has not already been read.
                While AppState.PrimaryReader.Read
                    ' Each row adds one item, and duplicates are kept.
                    StateCombo.Items.Add(AppState.PrimaryReader(StringResolver.GetString(-780206860)))
                End While
                AppState.PrimaryReader.Close()
            End If

            ' A MaxRows of zero or less skips loading saved settings, so the controls keep their
            ' designer defaults.
            If AppState.MaxRows > 0 Then

                ' MaxRows is appended to the query text to pick the row; if several rows come
                ' back, the last one read sets the controls.
                OleDbHelper.ExecuteReader(StringResolver.GetString(-780206974) & AppState.MaxRows)
                If AppState.PrimaryReader.IsClosed = False Then      'Make sure that this Data reader connection has not already been read.
                    While AppState.PrimaryReader.Read
                        CompanyNameBox.Text = AppState.PrimaryReader(StringResolver.GetString(-780206914)).ToString
                        CompanyAddress1Box.Text = AppState.PrimaryReader(StringResolver.GetString(-780207028)).ToString
                        CompanyAddress2Box.Text = AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString
                        CompanyCityBox.Text = AppState.PrimaryReader(StringResolver.GetString(-780206994)).ToString
                        StateCombo.Text = AppState.PrimaryReader(StringResolver.GetString(-780206987)).ToString
                        ZipCodeBox.Text = AppState.PrimaryReader(StringResolver.GetString(-780207862)).ToString
                        CompanyPhoneBox.Text = AppState.PrimaryReader(StringResolver.GetString(-780206983)).ToString
                        CompanyFaxBox.Text = AppState.PrimaryReader(StringResolver.GetString(-780207095)).ToString
                        CompanyEmailBox.Text = AppState.PrimaryReader(StringResolver.GetString(-780207080)).ToString

                        LateAmountBox.Text = Format(AppState.PrimaryReader(StringResolver.GetString(-780207060)), StringResolver.GetString(-780207652))
                        ' The value is read as text and then passed to CDec, so a null or
                        ' non-numeric value throws, lands in the Catch, and leaves the later
                        ' fields unfilled.
                        LateDayPicker.Value = CDec(AppState.PrimaryReader(StringResolver.GetString(-780207043)).ToString)

                        LastRollPicker.Text = Format(CDate(AppState.PrimaryReader(StringResolver.GetString(-780206647))), StringResolver.GetString(-780212497))
                        LastFeePicker.Text = Format(CDate(AppState.PrimaryReader(StringResolver.GetString(-780206620))), StringResolver.GetString(-780212497))

                        ' Only the value 1 checks the box; 0 or any other number leaves it clear.
                        If CInt(AppState.PrimaryReader(StringResolver.GetString(-780206605))) = 1 Then
                            UseLogonCheck.Checked = True
                        Else
                            UseLogonCheck.Checked = False
                        End If

                    End While
                    AppState.PrimaryReader.Close()
                End If

                OleDbHelper.ExecuteReader(StringResolver.GetString(-780206719))
                If AppState.PrimaryReader.IsClosed = False Then      'Make sure that this Data reader connection has not already been read.
                    While AppState.PrimaryReader.Read

                        UserNameBox.Text = AppState.PrimaryReader(StringResolver.GetString(-780206659)).ToString
                        ' The stored value is decrypted and shown as plain text, so SaveDone can
                        ' encrypt it again when saving.
                        Dim strPassword As String = StringEncryptor.DecryptTripleDes(AppState.PrimaryReader(StringResolver.GetString(-780206591)).ToString)
                        PasswordBox.Text = strPassword

                    End While
                    AppState.PrimaryReader.Close()
                End If
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            ' The shared reader is closed on failure so that it is not left open for the next
            ' query.
            If AppState.PrimaryReader IsNot Nothing AndAlso AppState.PrimaryReader.IsClosed = False Then
                AppState.PrimaryReader.Close()
            End If
        End Try
    End Sub
#End Region


#Region "Button"
    Private Sub NextButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NextButton.Click
        On Error Resume Next
        ' The wizard closes only when SaveDone returns True; after a failed save it stays open so
        ' the user can correct the input.
        If SaveDone() Then
            DefInst.Close()
        End If
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal; for example,
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Validates the input, writes the optional credentials and then the settings row, and reloads
    ''' AppState from the database; it returns False at the first validation failure, -1 result or
    ''' exception.
    ''' </summary>
    Private Function SaveDone() As Boolean
        Try

            'Perform Validation on Set-up Parameters.
            If CompanyNameBox.Text = String.Empty Then
                ' Each validation failure shows a message and returns False before any statement
                ' runs.
                MsgBox(StringResolver.GetString(-780206784))
                Return False
            End If

            Dim strLogin As String
            Dim sql As String
            If UseLogonCheck.Checked = True Then
                'SMTP Email Authentication was selected.
                If UserNameBox.Text = String.Empty Then
                    MsgBox(StringResolver.GetString(-780206826))
                    Return False
                End If

                If PasswordBox.Text = String.Empty Then
                    MsgBox(StringResolver.GetString(-780209449))
                    Return False
                End If

                ' This runs before the credential statement; if it returns -1, the credentials are
                ' not written.
                sql = StringResolver.GetString(-780209516)
                If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                    Return False
                End If

                'Encrypt the SMTP password
                Dim Str1 As String = StringEncryptor.EncryptTripleDes(PasswordBox.Text)
                ' The same substitution is applied to both encrypted strings, because they go into
                ' the SQL text without passing through SqlText.
                Str1 = Str1.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848))

                Dim Str2 As String = StringEncryptor.EncryptTripleDes(StringResolver.GetString(-780209598))
                Str2 = Str2.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848))


                sql = StringResolver.GetString(-780209592)
                ' The user name passes through SqlText; the two encrypted values are appended
                ' exactly as prepared above.
                sql = sql & StringResolver.GetString(-780209617) & SqlText(UserNameBox.Text) & StringResolver.GetString(-780209602) & Str1 & StringResolver.GetString(-780209211) & Str2 & StringResolver.GetString(-780209170)

                If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                    Return False
                End If

            End If

            ' strLogin is set whether or not the box is checked, so the settings statement always
            ' gets a value in this position.
            If UseLogonCheck.Checked = True Then
                strLogin = StringResolver.GetString(-780209161)
            Else
                strLogin = StringResolver.GetString(-780212037)
            End If

            ' This runs before the settings statement; if it returns -1, the settings are not
            ' written.
            sql = StringResolver.GetString(-780209153)
            If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                Return False
            End If

            sql = StringResolver.GetString(-780209250)
            ' Text box values pass through SqlText; the picker value, strLogin and the two date
            ' texts are appended as they are.
            sql = sql & StringResolver.GetString(-780209617) & _
                    SqlText(CompanyNameBox.Text) & StringResolver.GetString(-780209602) & SqlText(CompanyAddress1Box.Text) & StringResolver.GetString(-780209602) & SqlText(CompanyAddress2Box.Text) & _
                    StringResolver.GetString(-780209602) & SqlText(CompanyCityBox.Text) & StringResolver.GetString(-780209602) & SqlText(StateCombo.Text) & StringResolver.GetString(-780209602) & SqlText(ZipCodeBox.Text) & _
                    StringResolver.GetString(-780209602) & SqlText(CompanyPhoneBox.Text) & StringResolver.GetString(-780209602) & SqlText(CompanyFaxBox.Text) & _
                    StringResolver.GetString(-780209602) & SqlText(CompanyEmailBox.Text) & StringResolver.GetString(-780209962) & SqlText(LateAmountBox.Text) & _
                    StringResolver.GetString(-780214052) & CType(LateDayPicker.Value, String) & StringResolver.GetString(-780214052) & strLogin & _
                    StringResolver.GetString(-780209956) & LastRollPicker.Text & StringResolver.GetString(-780209950) & LastFeePicker.Text & StringResolver.GetString(-780209943)

            If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                Return False
            End If

            ' Reads the saved settings back so that AppState matches what was just written; the
            ' column keys are the same ones FillCombos used to fill the form.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780209921))
            If AppState.PrimaryReader.IsClosed = False Then
                While AppState.PrimaryReader.Read
                    AppState.MaxRows = CInt(AppState.PrimaryReader(StringResolver.GetString(-780210020)).ToString)
                    AppState.Password = String.Empty
                    ' This uses the same column as UseLogonCheck, so it is True only when that
                    ' column holds 1.
                    AppState.IsInitialized = CBool(IIf(CInt(AppState.PrimaryReader(StringResolver.GetString(-780206605)).ToString) = 1, True, False))
                    ' CInt rounds to the nearest integer, with ties going to the even number, so a
                    ' stored 12.50 becomes 12 and 13.50 becomes 14.
                    AppState.Balance = CInt(AppState.PrimaryReader(StringResolver.GetString(-780207060)).ToString)
                    AppState.Attempts = CInt(AppState.PrimaryReader(StringResolver.GetString(-780207043)).ToString)
                    AppState.LastUpdate = CDate(AppState.PrimaryReader(StringResolver.GetString(-780206647)).ToString)
                    AppState.LastCheck = CDate(AppState.PrimaryReader(StringResolver.GetString(-780206620)).ToString)
                    AppState.IsLoggingEnabled = False
                End While
                AppState.PrimaryReader.Close()
            End If

            ' Reached only after every statement succeeds and the reload finishes.
            Return True

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            ' Exceptions are logged and reported as False, which keeps the wizard open.
            Return False
        End Try
    End Function

    Private Sub Close_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            ' Closing here skips SaveDone, so the database and AppState stay as they were.
            Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
#End Region

End Class
