#Region " Imports "


#End Region

''' <summary>
''' Edits one vendor record in a child window of the startup MDI form, creating a new vendor or
''' changing an existing one depending on the form's Tag. The load and save code read the Tag from
''' the shared default instance returned by GetInstance, so callers set the Tag on that instance
''' before showing it. On load, LoadCombos fills the state and category lists first, and LoadVend
''' then copies the stored row into the controls, so the saved category can be matched to a list
''' entry. SaveRecord validates the input, inserts a first row when the vendor is new and reads back
''' its key, then writes all fields in one more statement keyed by that id. Every database read goes
''' through the shared AppState.PrimaryReader, and each method closes that reader when it finishes.
''' </summary>
Friend Class VendorForm

    Inherits System.Windows.Forms.Form
#Region " Public Mothods and Properties  "

    'Instance of this form
    Private Shared s_DefInstVend As VendorForm
    ''' <summary>
    ''' Set only while GetInstance is building the form, so the constructor knows to adopt the new
    ''' object as the default instance.
    ''' </summary>
    Private Shared s_InitializingDefInstanceVend As Boolean
    ''' <summary>
    ''' Zero means the form is creating a vendor; any other value is the key taken from the Tag on
    ''' load, and SaveRecord uses it to choose between inserting and updating.
    ''' </summary>
    Private VendID As Integer

    ''' <summary>
    ''' A new form becomes the default instance only if none exists and either GetInstance is
    ''' building it or this form type declares the entry point. The Catch discards any error from
    ''' that reflection check, for example when EntryPoint is Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        If s_DefInstVend Is Nothing Then
            If s_InitializingDefInstanceVend Then
                s_DefInstVend = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        s_DefInstVend = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Every instance is attached as an MDI child of the startup form's default instance, and
        ' that parent is shown, even when this form is not the default instance.
        Me.MdiParent = TenantMngr.NET.Startup.DefInst
        TenantMngr.NET.Startup.DefInst.Show()
    End Sub

    'This code allows "Perfect Multiple Access to Forms"
    Public Overloads Shared Function GetInstance() As VendorForm
        'Creates a new default instance of the form if one does not already exist. 
        If s_DefInstVend Is Nothing OrElse s_DefInstVend.IsDisposed Then
            ' The flag is raised around the New call so that the constructor stores this object in
            ' s_DefInstVend before InitializeComponent runs.
            s_InitializingDefInstanceVend = True
            s_DefInstVend = New VendorForm
            s_InitializingDefInstanceVend = False
        End If
        GetInstance = s_DefInstVend
    End Function

    ''' <summary>
    ''' Replaces the default instance outright, with no check on IsDisposed; passing Nothing makes
    ''' the next GetInstance call build a fresh form.
    ''' </summary>
    Public Overloads Shared Sub SetInstance(ByVal instance As VendorForm)
        s_DefInstVend = instance
    End Sub

#End Region

#Region " Form Class Events "

    Private Sub VendorForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Me.Top = 0
            Me.Left = 0
            ' The balloon tips simply follow the application-wide AppState.IsEnabled setting each
            ' time the form loads.
            If AppState.IsEnabled Then
                BalloonTip.Enabled = True
            Else
                BalloonTip.Enabled = False
            End If

            ' The category list has to be filled before LoadVend runs, because LoadVend picks the
            ' saved category by matching the text of the list items.
            Call LoadCombos()
            ' The Tag comes from the default instance, not from Me. A Tag of "42" sets VendID to
            ' 42, loads vendor "42" and shows the edit title, while "0" starts a new vendor. A
            ' missing Tag makes ToString throw, and the Catch below logs the error.
            If Trim(VendorForm.GetInstance.Tag.ToString) <> "0" Then
                VendID = CInt(VendorForm.GetInstance.Tag)
                Call LoadVend(Trim(VendorForm.GetInstance.Tag.ToString))
                VendorForm.GetInstance.Text = "Edit Vendor  "
            Else
                VendID = 0
                VendorForm.GetInstance.Text = "New Vendor  "
            End If

        Catch ex As Exception ' Some other kind of error occurred.
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

#End Region

#Region " Private Events "

  Private Sub SaveVen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SaveButton.Click

    Try
      ' The form closes only when SaveRecord returns True, so a validation or database failure
      ' leaves the user's input on screen.
      If SaveRecord() Then Me.Close()

    Catch ex As Exception ' Some other kind of error occurred.
      ErrorLogger.LogException(ex, True)
    End Try

  End Sub

    Private Sub Cancel_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelButton.Click

        Try

            Me.Close()

        Catch ex As Exception ' Some other kind of error occurred.
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Runs the lookup with vendorKey appended to the resolved query text and copies each column
    ''' into its control. If several rows come back, the last row's values win.
    ''' </summary>
    Private Sub LoadVend(ByVal vendorKey As String)
        Dim category As String
        Dim i As Integer

        Try
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780263481) & vendorKey)
            If Not AppState.PrimaryReader.IsClosed Then
                While AppState.PrimaryReader.Read
                    VendorCode.Text = AppState.PrimaryReader(StringResolver.GetString(-780263438)).ToString
                    VendorName.Text = AppState.PrimaryReader(StringResolver.GetString(-780217763)).ToString
                    Address1.Text = AppState.PrimaryReader(StringResolver.GetString(-780265045)).ToString
                    Addr2.Text = AppState.PrimaryReader(StringResolver.GetString(-780265066)).ToString
                    City.Text = AppState.PrimaryReader(StringResolver.GetString(-780206994)).ToString
                    EmpStateBox.Text = AppState.PrimaryReader(StringResolver.GetString(-780206987)).ToString
                    VendorZipBox.Text = AppState.PrimaryReader(StringResolver.GetString(-780207862)).ToString
                    WorkPhoneBox.Text = AppState.PrimaryReader(StringResolver.GetString(-780206983)).ToString
                    FenBox.Text = AppState.PrimaryReader(StringResolver.GetString(-780263431)).ToString
                    Description.Text = AppState.PrimaryReader(StringResolver.GetString(-780211046)).ToString
                    PercentOffBox.Text = AppState.PrimaryReader(StringResolver.GetString(-780263539)).ToString
                    DiscDateBox.Text = AppState.PrimaryReader(StringResolver.GetString(-780263832)).ToString
                    DiscPayBox.Text = AppState.PrimaryReader(StringResolver.GetString(-780263524)).ToString
                    ' If no list item matches the stored category text, the loop leaves
                    ' SelectedIndex as it was.
                    category = String.Empty
                    category = AppState.PrimaryReader(StringResolver.GetString(-780263518)).ToString
                    For i = 0 To AccountCategory.Items.Count - 1
                        If AccountCategory.Items(i).ToString = category Then
                            AccountCategory.SelectedIndex = i
                            Exit For
                        End If
                    Next
                End While
                AppState.PrimaryReader.Close()
            End If

        Catch ex As Exception ' Some other kind of error occurred.
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Returns False without raising when a required field is blank, when either database call
    ''' reports -1, or when an exception has been logged. Returns True only after the final
    ''' statement succeeds.
    ''' </summary>
    Private Function SaveRecord() As Boolean
        Dim vendorId As Integer
        Dim saveTime As Date
        Dim sql As String

        Try
            saveTime = Now
            ' Or evaluates both sides, and the record is refused if either the code or the name is
            ' blank after trimming.
            If Trim(VendorCode.Text) = String.Empty Or Trim(VendorName.Text) = String.Empty Then
                MsgBox(StringResolver.GetString(-780207206), MsgBoxStyle.Exclamation)
                Return False
            End If

            If VendID = 0 Then
                ' A new vendor is first written with only its code, name and the save time. Each
                ' text value goes through the same pair of resolved strings in Replace before it
                ' is joined into the statement.
                sql = StringResolver.GetString(-780263492) & VendorCode.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780209602) & VendorName.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780209602) & CStr(saveTime) & StringResolver.GetString(-780209170)
                If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                    Return False
                End If

                ' The new row's key is read back by matching the code and name. The loop keeps the
                ' last row returned, and if no row comes back vendorId stays 0.
                OleDbHelper.ExecuteReader(StringResolver.GetString(-780263556) & VendorCode.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780263625) & VendorName.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210893))
                If Not AppState.PrimaryReader.IsClosed Then
                    While AppState.PrimaryReader.Read
                        vendorId = CInt(AppState.PrimaryReader(StringResolver.GetString(-780270234)))
                    End While
                    AppState.PrimaryReader.Close()
                End If
            Else
                ' An existing vendor's key comes from the default instance's Tag, the same value
                ' LoadVend used.
                vendorId = CInt(VendorForm.GetInstance.Tag.ToString)
            End If

            sql = StringResolver.GetString(-780264256)
            sql = sql & StringResolver.GetString(-780264222) & VendorCode.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            sql = sql & StringResolver.GetString(-780264205) & VendorName.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            sql = sql & StringResolver.GetString(-780264306) & Address1.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            sql = sql & StringResolver.GetString(-780264292) & Addr2.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            sql = sql & StringResolver.GetString(-780248269) & City.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            sql = sql & StringResolver.GetString(-780248896) & EmpStateBox.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            sql = sql & StringResolver.GetString(-780248866) & VendorZipBox.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            sql = sql & StringResolver.GetString(-780264278) & WorkPhoneBox.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            sql = sql & StringResolver.GetString(-780264380) & Description.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            sql = sql & StringResolver.GetString(-780264365) & FenBox.Text.Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            sql = sql & StringResolver.GetString(-780264351) & Convert.ToString(AccountCategory.SelectedItem).Replace(StringResolver.GetString(-780210415), StringResolver.GetString(-780210848)) & StringResolver.GetString(-780210415)
            ' Val reads only the leading number, so an empty box gives 0 and the field is written
            ' as 0. Input such as "-5" leaves the field out of the statement, and "2.5abc" is
            ' written as "2.5" because InvariantCulture fixes the decimal point.
            If Val(PercentOffBox.Text) >= 0 Then
                sql = sql & StringResolver.GetString(-780264443) & Val(PercentOffBox.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)
            End If
            If Val(DiscPayBox.Text) >= 0 Then
                sql = sql & StringResolver.GetString(-780264431) & Val(DiscPayBox.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)
            End If
            If Val(DiscDateBox.Text) >= 0 Then
                sql = sql & StringResolver.GetString(-780264416) & Val(DiscDateBox.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)
            End If
            ' The vendorId appended here keys the statement, so after an insert it must be the
            ' value read back above.
            sql = sql & StringResolver.GetString(-780264388) & CStr(vendorId)

            If OleDbHelper.ExecuteNonQuery(sql) = -1 Then
                Return False
            End If
            Return True

        Catch ex As Exception ' Some other kind of error occurred.
            ErrorLogger.LogException(ex, True)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Items are appended to whatever is already in each list. The two queries run one after
    ''' another on the same shared reader, and each reader is closed before the next query starts.
    ''' </summary>
    Private Sub LoadCombos()

        Try
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780252211))
            If Not AppState.PrimaryReader.IsClosed Then
                While AppState.PrimaryReader.Read
                    ' CStr here, unlike the ToString used for the category column, throws on a
                    ' database null, and the Catch below then logs the error and leaves the
                    ' category list unfilled.
                    EmpStateBox.Items.Add(CStr(AppState.PrimaryReader(StringResolver.GetString(-780206860))))
                End While
                AppState.PrimaryReader.Close()
            End If

            OleDbHelper.ExecuteReader(StringResolver.GetString(-780263982))
            If Not AppState.PrimaryReader.IsClosed Then
                While AppState.PrimaryReader.Read
                    AccountCategory.Items.Add(AppState.PrimaryReader(StringResolver.GetString(-780264022)).ToString)
                End While
                AppState.PrimaryReader.Close()
            End If

        Catch ex As Exception ' Some other kind of error occurred.
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

#End Region

End Class
