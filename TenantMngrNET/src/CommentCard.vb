''' <summary>
''' Collects a rental-prospect profile on an MDI child form and writes it with one database
''' statement. The profile covers tenant type, age and income bands, media source, previous housing,
''' reason for moving, employment, name, phone and date needed. Load puts the form at the top-left
''' corner and fills the drop-down lists. Save has Validedit build the statement text from the
''' current field texts, and closes the form only when execution reports success. A shared
''' DefInstance property keeps one reusable form and replaces it when it is missing or disposed.
''' Each handler catches exceptions and passes them to ErrorLogger rather than letting them escape.
''' </summary>
Public Class CommentCard

#Region " Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The form becomes a child of the Startup default instance, and that parent is shown so
        ' the child has a visible container to appear in.
        MdiParent = Startup.DefInst
        Startup.DefInst.Show()
        'Add any initialization after the InitializeComponent() call

    End Sub
#End Region

    ''' <summary>
    ''' Holds the single form handed out by DefInstance; the setter can also replace or clear it
    ''' directly.
    ''' </summary>
    Private Shared reportForm As CommentCard
    ''' <summary>
    ''' Set to True only while DefInstance is constructing a new form.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As CommentCard
        Get
            ' A closed, disposed form cannot be shown again, so a fresh one is built in that case
            ' as well as on first access.
            If reportForm Is Nothing OrElse reportForm.IsDisposed Then
                m_InitializingDefInstance = True
                reportForm = New CommentCard
                m_InitializingDefInstance = False
            End If
            DefInstance = reportForm
        End Get
        Set(ByVal value As CommentCard)
            reportForm = value
        End Set
    End Property

    Private Sub CommentCard_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            ' The coordinates are relative to the MDI parent's client area, so the card opens in
            ' its top-left corner.
            Me.Left = 0
            Me.Top = 0

            ' The balloon tip simply follows the application-wide AppState flag each time the form
            ' loads.
            If AppState.IsEnabled Then
                BalloonTip1.Enabled = True
            Else
                BalloonTip1.Enabled = False
            End If


            ' Replaces the fixed designer date with the current date (as a value: a picker may refuse
            ' the text of a date with its time).
            dateneeded.Value = Now
            ' Items.Add appends without checking for duplicates, so the lists must be filled only
            ' once per instance; Load gives that guarantee.
            cmbLoad()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Adds the fixed choices to each combo box in display order. Some entries are literals and
    ''' others are fetched through StringResolver. The user's selection later reaches Validedit only
    ''' as the control's Text.
    ''' </summary>
    Private Sub cmbLoad()
        Try
            TenantType.Items.Add("Full time student only")
            TenantType.Items.Add("Physician")
            TenantType.Items.Add("Greaduate")
            TenantType.Items.Add("Working")
            Age.Items.Add(StringResolver.GetString(-780244738))
            Age.Items.Add(StringResolver.GetString(-780244863))
            Age.Items.Add(StringResolver.GetString(-780244845))
            Age.Items.Add(StringResolver.GetString(-780244827))
            Age.Items.Add(StringResolver.GetString(-780244809))
            Age.Items.Add(StringResolver.GetString(-780244807))
            Income.Items.Add("less than 5,000")
            Income.Items.Add("6,000 - 9,999")
            Income.Items.Add("10,000 - 14,999")
            Income.Items.Add("15,000 - 19,999")
            Income.Items.Add("20,000 - 24,999")
            Income.Items.Add("25,000 - 29,999")
            Income.Items.Add("30,000 - 39,999")
            MediaSource.Items.Add("Asian Western Realty Group")
            MediaSource.Items.Add("Calgary . City Herald Rentals")
            MediaSource.Items.Add("Calgary . Homepaper")
            MediaSource.Items.Add("Calgary . Sun Classified")
            MediaSource.Items.Add("Brochure")
            MediaSource.Items.Add("Calgary . Herald Classified")
            MediaSource.Items.Add("Calgary . Yellow Page")
            MediaSource.Items.Add("Maple Ridge Partners")
            MediaSource.Items.Add("Prairie Homes Magazine")
            MediaSource.Items.Add("Realtors")
            MovedFrom.Items.Add("First Time Renters")
            MovedFrom.Items.Add("Own or family home")
            MovedFrom.Items.Add("Subsidized")
            MovedFrom.Items.Add("Transient")
            MovedFrom.Items.Add("Employee quarters")
            MovedFrom.Items.Add("Unknown")
            MovedFrom.Items.Add("Home Ownership")
            MovedFrom.Items.Add("Apartment")
            MovedFrom.Items.Add("Townhouse")
            MovedFrom.Items.Add(StringResolver.GetString(-780243274))
            ReasonMove.Items.Add("Denied")
            ReasonMove.Items.Add("Job Transfer")
            ReasonMove.Items.Add("Home Purchase")
            ReasonMove.Items.Add("Higher Income Job")
            ReasonMove.Items.Add(StringResolver.GetString(-780243439))
            ReasonMove.Items.Add(StringResolver.GetString(-780243416))
            ReasonMove.Items.Add(StringResolver.GetString(-780243004))
            ReasonMove.Items.Add(StringResolver.GetString(-780242970))
            ReasonMove.Items.Add(StringResolver.GetString(-780242960))
            ReasonMove.Items.Add(StringResolver.GetString(-780235697))
            ReasonMove.Items.Add(StringResolver.GetString(-780212426))
            ReasonMove.Items.Add(StringResolver.GetString(-780243061))
            Employ.Items.Add("Apartment")
            Employ.Items.Add("Home Based")
            Employ.Items.Add(StringResolver.GetString(-780243133))
            Employ.Items.Add(StringResolver.GetString(-780243106))
            Employ.Items.Add(StringResolver.GetString(-780243103))
            Employ.Items.Add(StringResolver.GetString(-780243083))
            Employ.Items.Add(StringResolver.GetString(-780220062))
            Employ.Items.Add(StringResolver.GetString(-780243186))
            Employ.Items.Add(StringResolver.GetString(-780243184))
            Employ.Items.Add(StringResolver.GetString(-780243166))
            Employ.Items.Add(StringResolver.GetString(-780235697))


        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Doubles every single quote so a value can sit inside a quoted literal in the statement text;
    ''' for example, O'Neil becomes O''Neil.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function
    ''' <summary>
    ''' Returns True only when the statement ran and the helper did not report -1. Any exception is
    ''' logged and returns False, so the caller never sees it.
    ''' </summary>
    Private Function Validedit() As Boolean
        Try
            ' The statement alternates StringResolver fragments with field values in a fixed
            ' order. That order runs from the type through the phone number, then the date needed,
            ' then today's date in short format. Reordering the pieces would misalign values with
            ' their columns.
            Dim yakker As String = StringResolver.GetString(-780243147) & SqlText(Me.TenantType.Text) & StringResolver.GetString(-780209602) & SqlText(Me.Age.Text) & StringResolver.GetString(-780209602) & _
            SqlText(Me.Income.Text) & StringResolver.GetString(-780209602) & SqlText(Me.MediaSource.Text) & StringResolver.GetString(-780209602) & _
            SqlText(Me.MovedFrom.Text) & StringResolver.GetString(-780209602) & SqlText(Me.ReasonMove.Text) & StringResolver.GetString(-780209602) & _
            SqlText(Me.Employ.Text) & StringResolver.GetString(-780209602) & SqlText(Me.firstname.Text) & StringResolver.GetString(-780209602) & _
            SqlText(Me.lastname.Text) & StringResolver.GetString(-780209602) & SqlText(Me.phonenumber.Text) & StringResolver.GetString(-780227874) & _
            Me.dateneeded.Text & StringResolver.GetString(-780209950) & Format(Now, "d") & StringResolver.GetString(-780243894)
            ' The helper's integer result is the only success signal used here.
            Dim yashik As Integer = OleDbHelper.ExecuteNonQuery(yakker)
            If yashik = -1 Then
                Return False
            End If
            Return True
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' A failed save leaves the form open with everything the user entered, so they can correct it
    ''' and press Save again.
    ''' </summary>
    Private Sub Save_Button_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Save_Button.Click
        Try
            If Validedit() Then
                Me.Close()
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form without writing anything. Once the closed form is disposed, the next
    ''' DefInstance access builds a new, empty card.
    ''' </summary>
    Private Sub Close_Butten(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Close_Button.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

End Class
