' Runs the main ribbon form's lifecycle: it checks activation on load, shows a splash screen and
' turns the form into an MDI host, then picks or reopens a database file, loads application
' settings from it and fills the home-page lists and warning links. RunStartupChecks leads through
' SelectDatabaseFile or UseLastDatabaseFile into InitializeApplication, which then calls
' UpdateExpiryWarnings and the three list loaders in turn. Every query method reads the shared
' AppState.PrimaryReader or SecondaryReader to the end and closes it before the next query reuses
' it. Menu clicks and link clicks are routed to other forms' shared instances. Failures are logged
' through ErrorLogger and not rethrown.
Imports System.ComponentModel
Imports DevComponents.DotNetBar

Partial Public Class Startup : Inherits Office2007RibbonForm

    ''' <summary>
    ''' Lazily builds the shared form: a new Startup is created when none exists or the old one was
    ''' disposed, and _isCreatingInstance is True only while that constructor runs. The setter
    ''' stores any value as given; storing Nothing makes the next Get build a fresh form.
    ''' </summary>
    Public Shared Property DefInst() As Startup
        Get
            If (_defaultInstance Is Nothing) OrElse _defaultInstance.IsDisposed Then
                _isCreatingInstance = True
                _defaultInstance = New Startup()
                _isCreatingInstance = False
            End If
            Return _defaultInstance
        End Get
        Set(ByVal value As Startup)
            _defaultInstance = value
        End Set
    End Property

    ''' <summary>
    ''' Dispatches ribbon and menu clicks by comparing the clicked item's Name with resolved
    ''' strings. Select Case takes only the first matching Case, so a name equal to two entries runs
    ''' only the earlier one. Cases with no body accept the name and do nothing. Any exception,
    ''' including one thrown by the target form, is logged here.
    ''' </summary>
    Private Sub HandleMenuItemClick(ByVal sender As Object, ByVal e As EventArgs) Handles DotNetBarManager1.ItemClick
        Try
            ' DirectCast throws if the sender is not a BaseItem; the Catch below logs that like
            ' any other failure.
            Dim item As BaseItem = DirectCast(sender, BaseItem)

            Select Case item.Name
                Case StringResolver.GetString(-780216238)

                Case StringResolver.GetString(-780216210)

                Case StringResolver.GetString(-780216195)
                    Floorplan.DefInstance.ExecuteAndReload()
                Case StringResolver.GetString(-780216297)
                    Floorplan.DefInstance.LoadSelectedIntoEditor()
                Case StringResolver.GetString(-780216274)
                    Floorplan.DefInstance.DeleteSelected()
                Case StringResolver.GetString(-780216264)
                    My.Forms.ChargeSchedule.AddRecord()
                Case StringResolver.GetString(-780215849)
                    My.Forms.ChargeSchedule.EditRecord()
                Case StringResolver.GetString(-780215837)
                    My.Forms.ChargeSchedule.DeleteRecord()
                Case StringResolver.GetString(-780215810)
                    EntryEditForm.GetInstance().EnableEditing()
                Case StringResolver.GetString(-780215923)
                    EntryEditForm.GetInstance().LoadSelectedItem()
                Case StringResolver.GetString(-780215911)
                    EntryEditForm.GetInstance().DeleteSelectedItem()
                Case StringResolver.GetString(-780215884)
                    MonthlyCredit.DefInstance.SaveNewRecord()
                Case StringResolver.GetString(-780215997)
                    MonthlyCredit.DefInstance.EditRecord()
                Case StringResolver.GetString(-780215969)
                    MonthlyCredit.DefInstance.DeleteRecord()
                Case StringResolver.GetString(-780215958)
                Case StringResolver.GetString(-780215941)
                Case StringResolver.GetString(-780216055)
                    'Units
                Case StringResolver.GetString(-780216026)
                    Unit.DefInstance.ShowIncludeInfo()
                    'Security
                Case StringResolver.GetString(-780216013)
                    Security.DefInstance.ExecuteUpdate()
                Case StringResolver.GetString(-780214587)
                    Security.DefInstance.LoadRecordForEdit()
                Case StringResolver.GetString(-780214572)
                    Security.DefInstance.DeleteRecord()
                    'Purchase order items
                Case "Add Item"
                    PurchaseOrderForm.GetInstance().OpenVendorDialog()
                Case "Edit Item"
                    PurchaseOrderForm.GetInstance().DeleteSelectedItem()
                Case "Remove Item"
                    PurchaseOrderForm.GetInstance().RemoveSelectedItem()

            End Select
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub


#Region "Load Events & Default Field Population"

    ''' <summary>
    ''' Load sequence: read the template name from config, validate activation, then build the MDI
    ''' area and run the startup chain. A result of 1 shows the activation dialog, and AppState.Step
    ''' afterwards decides the outcome: 0 shows a message and carries on, 1 carries on, and 2 ends
    ''' the process. A result of 2 carries on directly, and any other result ends the process. End
    ''' stops the whole application at once.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            Dim iReturnValue As Integer
            AppState.TemplateName = AppState.Config.ReadValue(StringResolver.GetString(-780211757), False)
            iReturnValue = LicenseChecker.ValidateActivation(AppState.TemplateName)
            If iReturnValue = 1 Then
                ActivateProduct.DefInst.ShowDialog()
                Select Case AppState.Step
                    Case 0
                        MsgBox(StringResolver.GetString(-780214555))
                    Case 1
                    Case 2
                        Me.Close()
                        End
                End Select
            ElseIf iReturnValue = 2 Then
                'Do Nothing
            Else
                Me.Close()
                End
            End If


            'this is where we place the central code for our application
            Splash.DefInst.Show()
            ' DoEvents lets the splash paint before the long setup below runs on the UI thread.
            System.Windows.Forms.Application.DoEvents()

            ' Child forms given this form as MdiParent show up inside this docked client area,
            ' drawn on a light blue background of RGB 155, 183, 217.
            Dim MasterControl As New MdiClient
            MasterControl.Dock = System.Windows.Forms.DockStyle.Fill
            MasterControl.Name = StringResolver.GetString(-780214704)
            MasterControl.BackColor = Color.FromArgb(155, 183, 217)
            Controls.AddRange(New Control() {MasterControl})

            IsMdiContainer = True

            Application.DoEvents()

            ' Order matters here: RunStartupChecks chooses and opens the database before
            ' LoadFileList and RunBillingCycle run.
            RunStartupChecks()
            LoadFileList()
            RunBillingCycle()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reads a config mode value and compares it with two resolved strings. The first match opens a
    ''' database through SelectDatabaseFile, seeded with the stored path; the second reuses the
    ''' stored path through UseLastDatabaseFile. When neither matches, no database is opened here. A
    ''' non-empty return value is an error message, which is shown before the process ends.
    ''' </summary>
    Friend Sub RunStartupChecks()
        Try

            'set the default database at the command prompt to use a different database
            If (AppState.Config.ReadValue(StringResolver.GetString(-780209847), False) = StringResolver.GetString(-780209828)) Then
                Dim strMesg As String
                Dim strTemp As String
                strTemp = AppState.Config.ReadValue(StringResolver.GetString(-780214687), True)
                ' With reopen False, an existing stored file is opened without a dialog, and a
                ' missing or empty path brings up the open dialog.
                strMesg = SelectDatabaseFile(strTemp, False)
                If strMesg <> String.Empty Then
                    MsgBox(strMesg)
                    Me.Close()
                    End
                End If
            ElseIf (AppState.Config.ReadValue(StringResolver.GetString(-780209847), False) = StringResolver.GetString(-780214660)) Then
                ' UseLastDatabaseFile never shows a dialog; an empty stored path or a failure to
                ' open comes back as a message.
                Dim strMesg As String
                strMesg = UseLastDatabaseFile()
                If strMesg <> String.Empty Then
                    MsgBox(strMesg)
                    Me.Close()
                    End
                End If
            End If

            ' The flag is applied only when the stored text is non-empty. CBool accepts text such
            ' as "True" or "False"; other text throws, and that is logged by the Catch.
            If (AppState.Config.ReadValue(StringResolver.GetString(-780214782), False) <> String.Empty) Then
                AppState.IsEnabled = CBool(AppState.Config.ReadValue(StringResolver.GetString(-780214782), False))
                OctonaryButton.Checked = AppState.IsEnabled
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        Finally
            ' The Finally runs whether the checks succeeded or threw, so the main form is always
            ' shown and the task boxes collapsed. On the End paths above, the process stops before
            ' reaching this point.
            DefInst.Show()
            Splash.DefInst.Close()
            MoveInTask.Collapse()
            SecondTaskBox.Collapse()
            ThirdTaskBox.Collapse()
            LoadComboBoxes()

        End Try
    End Sub


    ''' <summary>
    ''' Returns an empty string on success, or otherwise a message for the caller to show. SQLStr is
    ''' ByRef and receives the chosen file path. There are three routes: with no reopen and an empty
    ''' or missing path, it shows an open dialog; with reopen it shows a save dialog and copies a
    ''' file from under the startup path to the new name; with no reopen and an existing file, it
    ''' opens that file directly. FirstTime is True on every route and is passed on to
    ''' InitializeApplication.
    ''' </summary>
    Private Function SelectDatabaseFile(ByRef SQLStr As String, ByVal reopen As Boolean) As String
        Dim FirstTime As Boolean = True

        Dim DefaultDBRetVal As String
        Try
            DefaultDBRetVal = String.Empty
            ' VB And and Or evaluate both operands, so FileExists runs even for an empty path. For
            ' example, reopen False with SQLStr "" takes this branch, while an existing file skips
            ' to the open step.
            If (Not reopen) And (SQLStr = String.Empty Or OleDbHelper.FileExists(SQLStr) = False) Then
                OpenDialog.Filter = StringResolver.GetString(-780214762)
                OpenDialog.InitialDirectory = Application.StartupPath & StringResolver.GetString(-780214723)
                OpenDialog.ShowDialog()
                ' An empty FileName is treated as a cancel, and the function returns a message
                ' without opening any database.
                If OpenDialog.FileName = String.Empty Then
                    DefaultDBRetVal = StringResolver.GetString(-780214325)
                    Return DefaultDBRetVal
                Else
                    SQLStr = OpenDialog.FileName
                    ' The path is stored under the same config key that RunStartupChecks and
                    ' UseLastDatabaseFile read, so later startups find this file.
                    _selectedFilePath = SQLStr
                    _dataFolder = StringResolver.GetString(-780209828)
                    'set the defaults
                    AppState.Config.SetStoredValue(StringResolver.GetString(-780214277), _dataFolder, True)
                    AppState.Config.SetStoredValue(StringResolver.GetString(-780214687), _selectedFilePath, True)
                End If
            ElseIf reopen Then
                ' In reopen mode a new database file is created as a copy, and its path is saved
                ' under the same keys as in the open branch.
                SaveDialog.Filter = StringResolver.GetString(-780214378)
                SaveDialog.InitialDirectory = Application.StartupPath & StringResolver.GetString(-780214723)
                SaveDialog.DefaultExt = StringResolver.GetString(-780214357)
                SaveDialog.ShowDialog()
                If SaveDialog.FileName = String.Empty Then
                    DefaultDBRetVal = StringResolver.GetString(-780214351)
                    Return DefaultDBRetVal
                Else
                    ' The source file sits under the application folder, and the copy becomes the
                    ' database that is opened below.
                    Dim strFile As String = Application.StartupPath & StringResolver.GetString(-780214410)
                    SQLStr = SaveDialog.FileName
                    FileCopy(strFile, SQLStr)
                    _selectedFilePath = SQLStr
                    _dataFolder = StringResolver.GetString(-780209828)
                    'set the defaults
                    AppState.Config.SetStoredValue(StringResolver.GetString(-780214277), _dataFolder, True)
                    AppState.Config.SetStoredValue(StringResolver.GetString(-780214687), _selectedFilePath, True)
                End If
            End If

            'activate the database
            OleDbHelper.OpenDatabaseFile(SQLStr)
            'set the conn str
            AppState.BackupFolder = SQLStr
            'Now I have a database I can connect to
            DefaultDBRetVal = InitializeApplication(FirstTime)
        Catch ex As Exception
            ' The exception text becomes the return value, so the caller shows it and ends the
            ' process.
            ErrorLogger.LogException(ex, True)
            DefaultDBRetVal = ex.Message
        End Try

        Return DefaultDBRetVal
    End Function

    ''' <summary>
    ''' Reopens the database path saved in config without any dialog. The file's existence is not
    ''' checked here, so a bad path surfaces through the Catch as the exception message. On success
    ''' it initializes with reopen False and returns an empty string.
    ''' </summary>
    Private Function UseLastDatabaseFile() As String
        Dim DefaultDBRetVal As String

        Try
            Dim SQLStr As String
            SQLStr = AppState.Config.ReadValue(StringResolver.GetString(-780214687), True)
            If SQLStr = String.Empty Then
                SQLStr = AppState.Config.ReadValue(StringResolver.GetString(-780214687), True)
                If SQLStr = String.Empty Then
                    DefaultDBRetVal = StringResolver.GetString(-780214325)
                    Return DefaultDBRetVal
                End If
            End If

            'activate the database
            OleDbHelper.OpenConnections(SQLStr)
            'set the conn str
            AppState.BackupFolder = SQLStr
            'Now I have a database I can connect to
            DefaultDBRetVal = InitializeApplication(False)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            DefaultDBRetVal = ex.Message
        End Try

        Return DefaultDBRetVal
    End Function

    ''' <summary>
    ''' Loads settings from the database and gates entry to the main screen. IsLoggingEnabled acts
    ''' as a "settings not yet read" marker and is cleared only once the settings query returns a
    ''' row. With zero rows, the setup wizard runs and the table is read again. If IsInitialized
    ''' ends up True, the login dialog must leave AppState.IsDirty set, or the process ends.
    ''' </summary>
    Private Function InitializeApplication(ByVal reopen As Boolean) As String
        Dim DefaultDBRetVal As String
        Try
            'check if the first time is to run or not
            AppState.IsLoggingEnabled = True
            AppState.Password = String.Empty
            'make the form invisible
            Me.Visible = False
            ' A holding title is shown until the settings row is read, after which the title is
            ' rebuilt with the database path.
            DefInst.Text = StringResolver.GetString(-780209683)
            '* open the table for use in the auto logon and page settings
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780209921))
            ' Rows are read only while the shared reader is open, and it is closed afterwards so
            ' the next query can reuse it.
            If Not AppState.PrimaryReader.IsClosed Then
                ' Each row overwrites the same AppState fields, so when the table returns several
                ' rows the last one wins.
                While AppState.PrimaryReader.Read()
                    reopen = False
                    AppState.MaxRows = CInt(AppState.PrimaryReader.Item(StringResolver.GetString(-780210020)))
                    AppState.Password = String.Empty
                    ' IIf evaluates both arms. A column value of 1 gives True, and any other
                    ' integer, for example 0 or 2, gives False. A DBNull value makes CInt throw,
                    ' which ends initialization with the exception message.
                    AppState.IsInitialized = CBool(IIf(CInt(AppState.PrimaryReader.Item(StringResolver.GetString(-780206605))) = 1, True, False))

                    ' Each value goes through ToString before conversion, so a NULL column becomes
                    ' "" and CDec, CInt or CDate throws. The whole method then returns that error.
                    ' CDate parses the text using the current culture.
                    AppState.Balance = CDec(AppState.PrimaryReader.Item(StringResolver.GetString(-780207060)).ToString)
                    AppState.Attempts = CInt(AppState.PrimaryReader.Item(StringResolver.GetString(-780207043)).ToString)
                    AppState.LastUpdate = CDate(AppState.PrimaryReader.Item(StringResolver.GetString(-780206647)).ToString)
                    AppState.LastCheck = CDate(AppState.PrimaryReader.Item(StringResolver.GetString(-780206620)).ToString)

                    'now we are finished
                    AppState.IsLoggingEnabled = False

                    'now reset the tile as it would be if nothing had ever changed
                    DefInst.Text = StringResolver.GetString(-780214520) & AppState.Config.ReadValue(StringResolver.GetString(-780214687), True) & StringResolver.GetString(-780214489)

                End While
                'close the file now
                AppState.PrimaryReader.Close()
            End If

            'first time routine
            If AppState.IsLoggingEnabled Then
                'close the splash
                Splash.DefInst.Close()
                'display the wizard
                Setup_Wizard.DefInst.ShowDialog()

                'now you can get the information from the table for screen manipulation
                'open the table for use in the auto logon and page settings
                OleDbHelper.ExecuteReader(StringResolver.GetString(-780209921))
                ' After the wizard, only IsInitialized and the title are refreshed; MaxRows,
                ' Balance and the other fields keep their earlier values.
                If Not AppState.PrimaryReader.IsClosed Then
                    While AppState.PrimaryReader.Read()
                        AppState.Password = String.Empty
                        AppState.IsInitialized = CBool(IIf(CInt(AppState.PrimaryReader.Item(StringResolver.GetString(-780206605)).ToString) = 1, True, False))

                        'now we are finished
                        AppState.IsLoggingEnabled = False
                        'now reset the tile as it would be if nothing had ever changed
                        DefInst.Text = StringResolver.GetString(-780214520) & AppState.Config.ReadValue(StringResolver.GetString(-780214687), True) & StringResolver.GetString(-780214489)
                    End While
                    'close the file now
                    AppState.PrimaryReader.Close()
                End If
            End If

            ' When IsInitialized is set, a login is required, and the login dialog must leave
            ' AppState.IsDirty True or the application ends.
            If AppState.IsInitialized Then
                'prompt for new user if required e.g the current user is not what it was
                Login.DefInst.ShowDialog()
                'we need to set the login properly
                If Not AppState.IsDirty Then
                    '* verify
                    MsgBox(StringResolver.GetString(-780214481))
                    ' Closing the form and then calling End stops the application without
                    ' returning to the caller.
                    Me.Close()
                    End
                End If
            Else
                ' Without initialization there is no login, and a default title is set instead.
                AppState.Title = StringResolver.GetString(-780209598)
            End If

            'home page now
            UpdateExpiryWarnings()
            ' Each list loader runs its own query through the shared PrimaryReader and closes it,
            ' so they must run one after another, not nested.
            LoadAccountList()
            LoadDateList()
            LoadDueSoonList()

            ' An empty string is the success signal that RunStartupChecks tests for.
            DefaultDBRetVal = String.Empty

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
            DefaultDBRetVal = ex.Message
        End Try

        Return DefaultDBRetVal
    End Function

    ''' <summary>
    ''' Copies the open database file to a location the user chooses. The chosen full file name is
    ''' stored in config and used as the dialog's starting location next time. When the config value
    ''' is empty, the dialog starts at a folder under the application path instead.
    ''' </summary>
    Private Sub BackupDatabase()
        Try
            Dim tf As Boolean = True
            Dim errmsg As String = String.Empty

            Me.SaveDialog.Title = StringResolver.GetString(-780215041)
            Me.SaveDialog.DefaultExt = StringResolver.GetString(-780215152)
            Me.SaveDialog.OverwritePrompt = True
            Me.SaveDialog.Filter = StringResolver.GetString(-780215130)
            Dim strInitDir As String = AppState.Config.ReadValue(StringResolver.GetString(-780215212), True)
            If strInitDir = String.Empty Then
                strInitDir = Application.StartupPath & StringResolver.GetString(-780215195)
            End If
            SaveDialog.InitialDirectory = strInitDir
            'Showing the SaveDialog to the user; the name of an earlier backup must not stand for a cancel.
            SaveDialog.FileName = String.Empty
            ' The dialog's return value is ignored; a cancel is detected from the cleared FileName
            ' in the check below.
            SaveDialog.ShowDialog()

            'Checking is Cancel botton has been selected by user.
            If SaveDialog.FileName = String.Empty Then

                'Displaying error message if Cancel button is clicked.
                MsgBox(StringResolver.GetString(-780215173))

            Else
                Dim strTemp As String = String.Empty
                strTemp = SaveDialog.FileName

                AppState.Config.SetStoredValue(StringResolver.GetString(-780215212), SaveDialog.FileName, True)
                ' AppState.BackupFolder holds the path of the database opened by
                ' SelectDatabaseFile or UseLastDatabaseFile, so that file is the copy source.
                FileCopy(AppState.BackupFolder, strTemp)

            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Saves AppState.IsEnabled as "True" or "False" under the value name that RunStartupChecks
    ''' reads back through AppState.Config, then closes the splash in case it is still open. The
    ''' close is never cancelled here.
    ''' </summary>
    Private Sub OnFormClosing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        Try
            OleDbHelper.WriteRegistryValue(StringResolver.GetString(-780215234), StringResolver.GetString(-780214782), AppState.IsEnabled.ToString())
            Splash.DefInst.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OpenWebsite(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles VisitSite.LinkClicked
        Try
            ' The first argument is the program to start and the second is passed to it as its
            ' command-line argument.
            Process.Start(StringResolver.GetString(-780212206), StringResolver.GetString(-780214806))
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Fills two list boxes in step: FifthListBox gets the display text and SixthListBox the key at
    ''' the same index. OnRemoveAllItemsClick relies on that pairing.
    ''' </summary>
    Private Sub LoadAccountList()
        Try
            FifthListBox.Items.Clear()
            SixthListBox.Items.Clear()

            ' Today's date is formatted with a resolved pattern and joined into the query text
            ' itself.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780214901) & Format(Now(), StringResolver.GetString(-780212497)) & StringResolver.GetString(-780217707))
            If Not AppState.PrimaryReader.IsClosed Then
                Dim strName, strValue As String
                While AppState.PrimaryReader.Read()
                    strName = AppState.PrimaryReader.Item(StringResolver.GetString(-780217791)).ToString & StringResolver.GetString(-780217772) & AppState.PrimaryReader.Item(StringResolver.GetString(-780217763)).ToString & StringResolver.GetString(-780217760)
                    strValue = AppState.PrimaryReader.Item(StringResolver.GetString(-780217752)).ToString
                    FifthListBox.Items.Add(strName)
                    SixthListBox.Items.Add(strValue)

                End While
                AppState.PrimaryReader.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Rows whose date column is not a valid date are skipped, so the pairing of FourthListBox text
    ''' with ThirdListBox keys at the same index holds only over the rows kept.
    ''' </summary>
    Private Sub LoadDateList()
        Try
            ThirdListBox.Items.Clear()
            FourthListBox.Items.Clear()

            OleDbHelper.ExecuteReader(StringResolver.GetString(-780217731))

            If Not AppState.PrimaryReader.IsClosed Then
                Dim strName, strValue As String

                While AppState.PrimaryReader.Read()
                    If IsDate(AppState.PrimaryReader.Item(StringResolver.GetString(-780217534))) Then
                        Dim strDate As String = Format(AppState.PrimaryReader.Item(StringResolver.GetString(-780217534)), StringResolver.GetString(-780212497))
                        strName = strDate & StringResolver.GetString(-780217772) & AppState.PrimaryReader.Item(StringResolver.GetString(-780217791)).ToString & StringResolver.GetString(-780217508)
                        strValue = AppState.PrimaryReader.Item(StringResolver.GetString(-780217752)).ToString
                        FourthListBox.Items.Add(strName)
                        ThirdListBox.Items.Add(strValue)
                    End If
                End While

                AppState.PrimaryReader.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Lists items due soon: SecondListBox gets the display text and FirstListBox the key at the
    ''' same index. OnDeleteSelectedDatesClick maps a selected index in SecondListBox to
    ''' FirstListBox.
    ''' </summary>
    Private Sub LoadDueSoonList()
        Try
            FirstListBox.Items.Clear()
            SecondListBox.Items.Clear()
            'step1
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780217499) & CStr(DateAdd(DateInterval.Day, 2, Now())) & StringResolver.GetString(-780218263))
            If Not AppState.PrimaryReader.IsClosed Then
                'actual dates
                While AppState.PrimaryReader.Read()
                    'the dates
                    SecondListBox.Items.Add(AppState.PrimaryReader.Item(StringResolver.GetString(-780217763)).ToString & StringResolver.GetString(-780217772) & AppState.PrimaryReader.Item(StringResolver.GetString(-780207376)).ToString & StringResolver.GetString(-780217760))
                    ' The raw column value is added without ToString, and its ToString is used
                    ' later when it is joined into delete statements.
                    FirstListBox.Items.Add(AppState.PrimaryReader.Item(StringResolver.GetString(-780218347)))
                End While
                AppState.PrimaryReader.Close()
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Sets up to three warning links. For each row of the first query, it compares two per-row
    ''' totals from secondary queries and checks whether the row's computed date is already past;
    ''' the first row that meets both tests sets ToExpire and stops the loop. A second query reports
    ''' whether any newly dated rows exist. Each warning takes the next free link in order:
    ''' DateLink1, then DateLink2, then DateLink3. Expired marks DateLink1 as taken and RuleDateiRe
    ''' marks DateLink2.
    ''' </summary>
    Private Sub UpdateExpiryWarnings()
        Try
            Dim ToExpire As Boolean
            Dim Expired As Boolean = False
            Dim RuleDateiRe As Boolean = False
            Dim NewRecords As Boolean = False
            Dim NewDatedUnits As Boolean
            Dim CurrLeas, TotalSquareFootage As Decimal
            Dim dtinfo As System.Globalization.DateTimeFormatInfo = New System.Globalization.DateTimeFormatInfo

            ToExpire = False
            NewDatedUnits = False
            CurrLeas = 0
            TotalSquareFootage = 0
            DateLink1.Visible = False
            DateLink2.Visible = False

            OleDbHelper.ExecuteReader(StringResolver.GetString(-780214028))
            If Not AppState.PrimaryReader.IsClosed Then
                Dim datecalc As Date
                While AppState.PrimaryReader.Read()
                    'we have the date
                    datecalc = DateAdd(DateInterval.Day, CInt(AppState.PrimaryReader.Item(StringResolver.GetString(-780214169)).ToString), CDate(Format(Now(), StringResolver.GetString(-780213496))))
                    ' Both totals are reset for each row, so a row whose secondary query returns
                    ' nothing compares 0 with 0 and is not flagged.
                    CurrLeas = 0
                    TotalSquareFootage = 0

                    Dim strSql As String = StringResolver.GetString(-780214155) & CStr(CInt(AppState.PrimaryReader.Item(StringResolver.GetString(-780213807)).ToString))
                    OleDbHelper.ExecuteSecondaryReader(strSql)

                    If Not AppState.SecondaryReader.IsClosed Then
                        While AppState.SecondaryReader.Read()
                            ' If the secondary query returns several rows, only the last row's
                            ' value is kept.
                            CurrLeas = CDec(AppState.SecondaryReader.Item(StringResolver.GetString(-780213780)).ToString)
                        End While
                        'close
                        AppState.SecondaryReader.Close()
                    End If

                    strSql = StringResolver.GetString(-780213766) & CStr(CInt(AppState.PrimaryReader.Item(StringResolver.GetString(-780213807)).ToString))
                    OleDbHelper.ExecuteSecondaryReader(strSql)

                    If Not AppState.SecondaryReader.IsClosed Then
                        While AppState.SecondaryReader.Read()
                            TotalSquareFootage = CDec(AppState.SecondaryReader.Item(StringResolver.GetString(-780213780)).ToString)
                        End While
                        'close
                        AppState.SecondaryReader.Close()
                    End If

                    ' Both tests must hold: the first total must exceed the second, and the
                    ' computed date must be at least one whole day in the past.
                    If CurrLeas > TotalSquareFootage Then
                        If DateDiff(DateInterval.Day, datecalc, Now()) > 0 Then
                            ToExpire = True
                            AppState.SecondaryReader.Close()
                        End If
                    End If

                    If ToExpire Then
                        'exit while
                        Exit While
                    End If
                End While

                'close the datareader
                AppState.PrimaryReader.Close()
            End If
            ' Expired starts False in each call, so an expiry warning found here always lands on
            ' DateLink1.
            If ToExpire Then
                If Expired Then
                    DateLink2.Text = StringResolver.GetString(-780213913)
                    DateLink2.Tag = CObj(StringResolver.GetString(-780214000))
                    DateLink2.Visible = True
                    RuleDateiRe = True
                Else
                    DateLink1.Text = StringResolver.GetString(-780213913)
                    DateLink1.Tag = CObj(StringResolver.GetString(-780214000))
                    DateLink1.Visible = True
                    Expired = True
                End If
            End If

            ' Only whether the query returns any row matters; every row is read and no values are
            ' used.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780213981) & Format(Now(), StringResolver.GetString(-780212497)).ToString & StringResolver.GetString(-780212484))
            If Not AppState.PrimaryReader.IsClosed Then
                While AppState.PrimaryReader.Read()
                    NewDatedUnits = True
                End While
                AppState.PrimaryReader.Close()
            End If
            ' Placement example: if an expiry warning already took DateLink1, this warning goes to
            ' DateLink2; with no expiry warning it takes DateLink1.
            If NewDatedUnits Then
                If RuleDateiRe Then
                    DateLink3.Text = StringResolver.GetString(-780212569)
                    DateLink3.Tag = CObj(StringResolver.GetString(-780212644))
                    DateLink3.Visible = True
                    NewRecords = True
                ElseIf Expired Then
                    DateLink2.Text = StringResolver.GetString(-780212569)
                    DateLink2.Tag = CObj(StringResolver.GetString(-780212644))
                    DateLink2.Visible = True
                    RuleDateiRe = True
                Else
                    DateLink1.Text = StringResolver.GetString(-780212569)
                    DateLink1.Tag = CObj(StringResolver.GetString(-780212644))
                    DateLink1.Visible = True
                    Expired = True
                End If
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

#End Region


    Private Sub OnEmptyClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

#Region "To Do List Treeview"

    ''' <summary>
    ''' Deletes records for every entry in SixthListBox, not just the selected ones, after a host
    ''' access check and a Yes/No confirmation. Each key gets two statements run in order. A -1
    ''' result stops the loop at once; keys already processed are not restored, and the list is not
    ''' reloaded on that path.
    ''' </summary>
    Private Sub OnRemoveAllItemsClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondConfirmButton.Click
        Try
            If Not LicenseChecker.CheckHostAccess(StringResolver.GetString(-780207378), True) Then Exit Sub
            If (MsgBox(StringResolver.GetString(-780218332), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, StringResolver.GetString(-780217885)) = MsgBoxResult.Yes) Then
                Dim Index As Integer
                Dim work As String
                'Start DataGrid Loop
                For Index = 0 To SixthListBox.Items.Count - 1
                    'the record number
                    work = StringResolver.GetString(-780217869) & StringResolver.GetString(-780217949) & SixthListBox.Items(Index).ToString
                    ' The key text is appended directly to the statement text.
                    If OleDbHelper.ExecuteNonQuery(work) = -1 Then Exit Sub
                    work = StringResolver.GetString(-780217963)
                    work = work & StringResolver.GetString(-780217949) & SixthListBox.Items(Index).ToString

                    If OleDbHelper.ExecuteNonQuery(work) = -1 Then Exit Sub

                Next
                LoadAccountList()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' One handler serves all three warning links. The Tag set by UpdateExpiryWarnings, not the
    ''' link itself, chooses the form to open, and the charges form additionally requires a host
    ''' access check.
    ''' </summary>
    Private Sub OnExpiryLinkClick(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles DateLink1.LinkClicked, DateLink2.LinkClicked, DateLink3.LinkClicked
        Try
            Dim linkctrl As LinkLabel = CType(sender, LinkLabel)
            Select Case CStr(linkctrl.Tag)
                Case StringResolver.GetString(-780214000)
                    If Not LicenseChecker.CheckHostAccess(StringResolver.GetString(-780212720), True) Then Exit Sub
                    ApplyCharges.DefInstance.Show()
                Case StringResolver.GetString(-780212644)
                    My.Forms.IncomeRefresh.Show()
            End Select
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the entries selected in SecondListBox. Each selected index is mapped to the key at
    ''' that same index in FirstListBox; for example, selecting rows 0 and 2 uses FirstListBox items
    ''' 0 and 2. For each key, a lookup fetches a number, then two statements run, and a -1 result
    ''' stops the loop.
    ''' </summary>
    Private Sub OnDeleteSelectedDatesClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfirmButton.Click
        Try
            If Not LicenseChecker.CheckHostAccess(StringResolver.GetString(-780207376), True) Then Exit Sub
            If (MsgBox(StringResolver.GetString(-780217926), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, StringResolver.GetString(-780217885)) = MsgBoxResult.Yes) Then
                Dim Index As Integer
                Dim work As String
                Dim intvar As Integer
                Dim intvarbar As Long
                'Start DataGrid Loop
                For Index = 0 To SecondListBox.SelectedItems.Count - 1
                    'Get Record to be Inserted
                    intvar = SecondListBox.SelectedIndices.Item(Index)
                    OleDbHelper.ExecuteReader(StringResolver.GetString(-780218105) & FirstListBox.Items(intvar).ToString)
                    If Not AppState.PrimaryReader.IsClosed Then
                        While AppState.PrimaryReader.Read()
                            ' The last row of the lookup wins. If the lookup returns no rows,
                            ' intvarbar keeps the previous selected item's value, or 0 for the
                            ' first item.
                            intvarbar = CLng(AppState.PrimaryReader.Item(StringResolver.GetString(-780217752)).ToString)
                        End While
                        'close
                        AppState.PrimaryReader.Close()
                    End If

                    work = StringResolver.GetString(-780218064)
                    work = work & StringResolver.GetString(-780217949) & CStr(intvarbar)
                    If OleDbHelper.ExecuteNonQuery(work) = -1 Then Exit Sub
                    'end of the completed items
                    work = StringResolver.GetString(-780216612)
                    work = work & StringResolver.GetString(-780217949) & FirstListBox.Items(intvar).ToString
                    If OleDbHelper.ExecuteNonQuery(work) = -1 Then Exit Sub
                Next
                ' The list is reloaded only when every selected item was processed without a -1
                ' result.
                LoadDueSoonList()
            End If
        Catch ex As Exception
            ' The list is reloaded on failure too, so it reflects any deletions made before the
            ' exception.
            LoadDueSoonList()
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

End Class
