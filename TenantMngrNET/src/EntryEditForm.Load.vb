' Drives a single shared edit window for one record. GetInstance hands out the one live instance.
' The Load handler fills the lookup lists and then either prepares a blank entry or, when Tag
' holds a nonzero key, loads that record and its linked entries. Every database read goes through
' OleDbHelper.ExecuteReader and is consumed from the shared AppState.PrimaryReader, which each
' block reads to the end and closes before the next query starts. Several controls come in pairs
' filled row by row in the same order (PropertyBox with ComboBox2, UnitBox with ComboBox1,
' InventoryNameBox with InventoryIdBox), so an index chosen in one list finds the matching key at
' the same index in its partner.
Partial Friend NotInheritable Class EntryEditForm
    Inherits Form

#Region " Create Object of the Form "

    ''' <summary>
    ''' The one instance GetInstance returns; it is replaced once the previous form has been
    ''' disposed, for instance after the user closes it.
    ''' </summary>
    Private Shared _instance As EntryEditForm
    ''' <summary>
    ''' True only while GetInstance is running the constructor of a new instance.
    ''' </summary>
    Private Shared _isCreating As Boolean
    ''' <summary>
    ''' While True, RefreshSubItems keeps the unit lists as they are instead of rebuilding them for
    ''' the selected property.
    ''' </summary>
    Private _isDirty As Boolean

    ''' <summary>
    ''' Makes the form a child of the Startup.DefInst window and shows that parent, so the child has
    ''' a visible container when it appears.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = TenantMngr.NET.Startup.DefInst
        TenantMngr.NET.Startup.DefInst.Show()
    End Sub

    ''' <summary>
    ''' Builds a new form when none exists yet or the last one was disposed, so callers reuse an
    ''' open window rather than stacking copies, while a closed form yields a fresh one on the next
    ''' call.
    ''' </summary>
    Public Shared Function GetInstance() As EntryEditForm
        If _instance Is Nothing OrElse _instance.IsDisposed Then
            _isCreating = True
            _instance = New EntryEditForm()
            _isCreating = False
        End If
        Return _instance
    End Function

    ''' <summary>
    ''' Overwrites the cached instance without checks; passing Nothing makes the next GetInstance
    ''' call build a new form.
    ''' </summary>
    Public Shared Sub SetInstance(ByVal objEntryEditForm As EntryEditForm)
        _instance = objEntryEditForm
    End Sub

#End Region

#Region " Form Events "

    'Load Form Event
    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order matters: defaults are set first, LoadLookups fills the lists that LoadRecord
        ' matches against, ClearFields resets the item entry area, and only then is an existing
        ' record loaded over the defaults.
        Try
            ' Places the form at the top left of its parent's client area.
            Me.Top = 0
            Me.Left = 0
            ' A new record starts with all five dates at the current time; for an existing record
            ' LoadRecord overwrites each of them.
            Me.DateCalled.Value = Now
            Me.DateScheduled.Value = Now
            Me.DtEnded.Value = Now
            Me.DtLastPerformed.Value = Now
            Me.DtStarted.Value = Now
            ' Default choices for a new record; LoadRecord replaces both from stored position
            ' values.
            Me.AddCombo2.SelectedIndex = 2
            Me.AddCombo3.SelectedIndex = 1
            LoadLookups()
            ClearFields()
            ' CInt of an unset Tag (Nothing) gives 0, so a form opened without a key is treated as
            ' new; a Tag of "15" gives 15 and loads the record with that key.
            If CInt(Me.Tag) = 0 Then
                Me.Text = StringResolver.GetString(-780265979)
            Else
                Me.Text = StringResolver.GetString(-780142286)
                ' For an existing record the number field is locked and the generate button
                ' hidden, so the stored work order number cannot be replaced here.
                LoadRecord()
                Me.WorkOrderNum.Enabled = False
                Me.GenerateNumberButton.Visible = False
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    'Fill the lookup lists of the form
    Friend Sub LoadLookups()
        ' Runs three queries in turn on the shared reader, each closed before the next opens;
        ' PropertyBox and ComboBox2 are filled from the same row, so their indexes stay aligned.
        Try
            PropertyBox.Items.Clear()
            ComboBox2.Items.Clear()
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780224493))
            If Not AppState.PrimaryReader.IsClosed Then
                While (AppState.PrimaryReader.Read())
                    PropertyBox.Items.Add(AppState.PrimaryReader(StringResolver.GetString(-780216487)))
                    ComboBox2.Items.Add(AppState.PrimaryReader(StringResolver.GetString(-780216460)))
                End While
                AppState.PrimaryReader.Close()
            End If
            ' With exactly one property there is nothing to choose, so it is selected and its
            ' units loaded at once; with zero or several, the unit lists wait until the user picks
            ' one.
            If PropertyBox.Items.Count = 1 Then
                PropertyBox.SelectedIndex = 0
                RefreshSubItems()
            End If
            WorkTypeCombo.Items.Clear()
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780140852))
            If Not AppState.PrimaryReader.IsClosed Then
                While (AppState.PrimaryReader.Read())
                    WorkTypeCombo.Items.Add(AppState.PrimaryReader(StringResolver.GetString(-780140924)))
                End While
                AppState.PrimaryReader.Close()
            End If
            ' With no work type rows, setting index 0 throws; the catch logs it and the inventory
            ' lists below are left unfilled.
            WorkTypeCombo.SelectedIndex = 0
            InventoryNameBox.Items.Clear()
            InventoryIdBox.Items.Clear()
            ' Both inventory lists start with a fixed first entry, so query row n lands at index n
            ' + 1 in each list, e.g. the first row at index 1.
            InventoryNameBox.Items.Add(StringResolver.GetString(-780270177))
            InventoryIdBox.Items.Add(StringResolver.GetString(-780212037))
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780265420))
            If Not AppState.PrimaryReader.IsClosed Then
                While (AppState.PrimaryReader.Read())
                    InventoryNameBox.Items.Add(AppState.PrimaryReader(StringResolver.GetString(-780264684)).ToString())
                    InventoryIdBox.Items.Add(AppState.PrimaryReader(StringResolver.GetString(-780265308)).ToString())
                End While
                AppState.PrimaryReader.Close()
            End If
            InventoryNameBox.SelectedIndex = -1
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ClearFields()
        ' Resets the item entry area to empty and locks the inventory picker and both price
        ' fields, so a new or loaded record starts with no item being entered.
        Try
            InventoryNameBox.SelectedIndex = -1
            ActualPriceEdit.Text = String.Empty
            ActualQuantityEdit.Text = String.Empty
            UnitPriceEdit.Text = String.Empty
            EstimatedPriceEdit.Text = String.Empty
            EstimatedQuantityEdit.Text = String.Empty
            ItemDescBox.Text = String.Empty
            InventoryNameBox.Enabled = False
            CType(ActualPriceEdit, Control).Enabled = False
            CType(EstimatedPriceEdit, Control).Enabled = False
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    'Load the record and its linked entries
    Private Sub LoadRecord()
        Try
            Dim itm As ListViewItem
            ' The record key in Tag is appended to the query text; each row read overwrites the
            ' same fields, so if several rows came back the last one would win.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780140908) & Me.Tag.ToString())
            If Not AppState.PrimaryReader.IsClosed Then
                While (AppState.PrimaryReader.Read())
                    WorkOrderNum.Text = AppState.PrimaryReader(StringResolver.GetString(-780145851)).ToString()
                    Dim flag As Boolean = False
                    ' ComboBox1 holds the unit keys in the same order as UnitBox, so a match at
                    ' index Count selects the same index in UnitBox. The lists hold the units of
                    ' whatever property is chosen when this runs, such as the single property
                    ' auto-selected by LoadLookups; with empty lists the loop does nothing and the
                    ' selection is cleared below.
                    For Count As Integer = 0 To UnitBox.Items.Count - 1
                        If ComboBox1.Items(Count).ToString() = AppState.PrimaryReader(StringResolver.GetString(-780221497)).ToString() Then
                            UnitBox.SelectedIndex = Count
                            flag = True
                            Exit For
                        End If
                    Next
                    If flag = False Then
                        UnitBox.SelectedIndex = -1
                    End If

                    AddText1.Text = AppState.PrimaryReader(StringResolver.GetString(-780140980)).ToString()
                    CallAssignedTo.Text = AppState.PrimaryReader(StringResolver.GetString(-780140963)).ToString()
                    flag = False
                    ' Same matching by text for the work type; a stored value not in the list
                    ' leaves the combo with no selection.
                    For Count As Integer = 0 To WorkTypeCombo.Items.Count - 1
                        If WorkTypeCombo.Items(Count).ToString() = AppState.PrimaryReader(StringResolver.GetString(-780145899)).ToString() Then
                            WorkTypeCombo.SelectedIndex = Count
                            flag = True
                            Exit For
                        End If
                    Next
                    If flag = False Then
                        WorkTypeCombo.SelectedIndex = -1
                    End If
                    ' These combos store a position rather than text: a stored "2" selects the
                    ' third entry, and a value outside the list throws, which the catch logs and
                    ' which stops the rest of the load.
                    AddCombo3.SelectedIndex = CType(AppState.PrimaryReader(StringResolver.GetString(-780140950)).ToString(), Integer)
                    AddCombo2.SelectedIndex = CType(AppState.PrimaryReader(StringResolver.GetString(-780147917)).ToString(), Integer)
                    ' A stored value that cannot be cast to Date, such as a database null, throws
                    ' here, and the remaining fields and the entry list are not loaded.
                    DateCalled.Value = CType(AppState.PrimaryReader(StringResolver.GetString(-780265537)), Date)
                    DateScheduled.Value = CType(AppState.PrimaryReader(StringResolver.GetString(-780145884)), Date)
                    DtStarted.Value = CType(AppState.PrimaryReader(StringResolver.GetString(-780140931)), Date)
                    DtEnded.Value = CType(AppState.PrimaryReader(StringResolver.GetString(-780141045)), Date)
                    AddText11.Text = AppState.PrimaryReader(StringResolver.GetString(-780141017)).ToString()
                    AddText12.Text = AppState.PrimaryReader(StringResolver.GetString(-780141016)).ToString()
                    ' Flags are read as text and converted with CType, so the database value must
                    ' be text that converts to Boolean.
                    PrintedCheck.Checked = CType(AppState.PrimaryReader(StringResolver.GetString(-780146340)).ToString(), Boolean)
                    BillableCheck.Checked = CType(AppState.PrimaryReader(StringResolver.GetString(-780142456)).ToString(), Boolean)
                    ' The amount is parsed to Decimal and shown with the same format string
                    ' ExportRecords uses for its total.
                    WoAmountEdit.Text = Format(CType(AppState.PrimaryReader(StringResolver.GetString(-780216844)).ToString(), Decimal), StringResolver.GetString(-780207652))
                    DescIssue.Text = AppState.PrimaryReader(StringResolver.GetString(-780227964)).ToString()
                    CompletedNotes.Text = AppState.PrimaryReader(StringResolver.GetString(-780146285)).ToString()
                    DtLastPerformed.Value = CType(AppState.PrimaryReader(StringResolver.GetString(-780140995)), Date)
                    DoEveryCombo.SelectedIndex = CType(AppState.PrimaryReader(StringResolver.GetString(-780140599)).ToString(), Integer)
                    WorkDone.Text = AppState.PrimaryReader(StringResolver.GetString(-780140581)).ToString()
                End While
                AppState.PrimaryReader.Close()
            End If
            ' Entry rows become list items with the first column as item text and three subitems;
            ' ExportRecords later reads subitems 1 and 3 as numbers, so the column order here must
            ' match.
            ListView1.Items.Clear()
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780140565) & Me.Tag.ToString())
            If Not AppState.PrimaryReader.IsClosed Then
                While AppState.PrimaryReader.Read
                    itm = New ListViewItem
                    itm.Text = AppState.PrimaryReader(StringResolver.GetString(-780264684)).ToString()
                    itm.SubItems.Add(AppState.PrimaryReader(StringResolver.GetString(-780264667)).ToString())
                    itm.SubItems.Add(AppState.PrimaryReader(StringResolver.GetString(-780140625)).ToString())
                    itm.SubItems.Add(AppState.PrimaryReader(StringResolver.GetString(-780140609)).ToString())
                    ListView1.Items.Add(itm)
                    itm = Nothing
                End While
                AppState.PrimaryReader.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    'Build the report of the listed entries
    Private Sub ExportRecords()
        ' Builds two text parts: strMySQL holds one block per listed entry, and strReturn holds
        ' the total, the work order number and details from three lookup queries. Both are wrapped
        ' with fixed start and end text and handed to ReportBuilder.
        Try
            Dim strAddress As String
            Dim strMySQL As String = String.Empty
            Dim strReturn As String = String.Empty
            Dim count As Integer
            Dim total As Decimal = 0
            strMySQL += StringResolver.GetString(-780223840)
            ' Each list item contributes its text and three subitems. The running total adds
            ' subitem 1 times subitem 3, so "2" and "12.50" add 25.00; a non-numeric value throws
            ' and no report is rendered.
            For count = 0 To ListView1.Items.Count - 1
                strMySQL += StringResolver.GetString(-780223809)
                strMySQL += StringResolver.GetString(-780223936) + ListView1.Items(count).Text + StringResolver.GetString(-780223917)
                strMySQL += StringResolver.GetString(-780223901) + ListView1.Items(count).SubItems(1).Text + StringResolver.GetString(-780223886)
                strMySQL += StringResolver.GetString(-780223998) + ListView1.Items(count).SubItems(2).Text + StringResolver.GetString(-780223979)
                strMySQL += StringResolver.GetString(-780223963) + ListView1.Items(count).SubItems(3).Text + StringResolver.GetString(-780223948)
                strMySQL += StringResolver.GetString(-780223560)
                total = total + CType(ListView1.Items(count).SubItems(1).Text, Decimal) * CType(ListView1.Items(count).SubItems(3).Text, Decimal)
            Next
            strMySQL += StringResolver.GetString(-780223670)
            strReturn = String.Empty
            strReturn += StringResolver.GetString(-780148628) & Format(total, StringResolver.GetString(-780207652)) & StringResolver.GetString(-780148611)
            strReturn += StringResolver.GetString(-780140736) & ReportBuilder.NormalizeText(WorkOrderNum.Text) & StringResolver.GetString(-780140693)
            ' The property key is taken from ComboBox2 at the index chosen in PropertyBox; with no
            ' property chosen, index -1 throws and the catch logs it, so no report is produced.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780148298) & ComboBox2.Items(PropertyBox.SelectedIndex).ToString())
            If Not AppState.PrimaryReader.IsClosed Then
                While (AppState.PrimaryReader.Read())
                    strReturn += StringResolver.GetString(-780148379) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780216487)).ToString()) & StringResolver.GetString(-780148354)
                    strReturn += StringResolver.GetString(-780148472) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207028)).ToString()) & StringResolver.GetString(-780148446)
                    strReturn += StringResolver.GetString(-780148419) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString()) & StringResolver.GetString(-780146985)
                    strReturn += StringResolver.GetString(-780146962) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780206994)).ToString()) & StringResolver.GetString(-780214052) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780206987)).ToString()) & StringResolver.GetString(-780213084) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207862)).ToString()) & StringResolver.GetString(-780147068)
                    ' The address is built from parts. Each of the first two columns is added with
                    ' a separator only when it is not blank after trimming, and the last three
                    ' columns are always added, so a blank column leaves no doubled separator.
                    strAddress = String.Empty
                    If Trim(AppState.PrimaryReader(StringResolver.GetString(-780207028)).ToString()) <> String.Empty Then
                        strAddress += ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207028)).ToString()) & StringResolver.GetString(-780147045)
                    End If
                    If Trim(AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString()) <> String.Empty Then
                        strAddress += ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString()) & StringResolver.GetString(-780147045)
                    End If
                    strAddress += ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780206994)).ToString()) & StringResolver.GetString(-780214052) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780206987)).ToString()) & StringResolver.GetString(-780213084) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207862)).ToString())
                    strReturn += StringResolver.GetString(-780147040) & strAddress & StringResolver.GetString(-780147131)
                    strReturn += StringResolver.GetString(-780147097) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780230770)).ToString()) & StringResolver.GetString(-780147087)
                    strReturn += StringResolver.GetString(-780147192) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780230744)).ToString()) & StringResolver.GetString(-780147164)
                End While
                AppState.PrimaryReader.Close()
            End If
            ' With no unit chosen, no query runs. The reader is closed at this point either way,
            ' because the previous block closed it, so the loop below is skipped and the unit part
            ' is left out.
            If UnitBox.SelectedIndex <> -1 Then OleDbHelper.ExecuteReader(StringResolver.GetString(-780140800) & ComboBox1.Items(UnitBox.SelectedIndex).ToString())
            If Not AppState.PrimaryReader.IsClosed Then
                While (AppState.PrimaryReader.Read())
                    strReturn += StringResolver.GetString(-780140748) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780226842)).ToString()) & StringResolver.GetString(-780213084) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780221497)).ToString()) & StringResolver.GetString(-780141374)
                    strReturn += StringResolver.GetString(-780141359) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString()) & StringResolver.GetString(-780141329)
                    strReturn += StringResolver.GetString(-780141318) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780206994)).ToString()) & StringResolver.GetString(-780214052) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780206987)).ToString()) & StringResolver.GetString(-780213084) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207862)).ToString()) & StringResolver.GetString(-780141420)
                    strAddress = String.Empty
                    ' Same address building as for the property, but the first part joins two
                    ' columns with the same separator RefreshSubItems uses for unit names.
                    If Trim(AppState.PrimaryReader(StringResolver.GetString(-780226842)).ToString()) <> String.Empty Then
                        strAddress += ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780226842)).ToString()) & StringResolver.GetString(-780213084) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780221497)).ToString()) & StringResolver.GetString(-780147045)
                    End If
                    If Trim(AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString()) <> String.Empty Then
                        strAddress += ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString()) & StringResolver.GetString(-780147045)
                    End If
                    strAddress += ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780206994)).ToString()) & StringResolver.GetString(-780214052) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780206987)).ToString()) & StringResolver.GetString(-780213084) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207862)).ToString())
                    strReturn += StringResolver.GetString(-780141393) & strAddress & StringResolver.GetString(-780141500)
                End While
                AppState.PrimaryReader.Close()
            End If
            ' No parameter is appended to this query, so the same rows are added whatever record
            ' is open.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780209921))
            If Not AppState.PrimaryReader.IsClosed Then
                While (AppState.PrimaryReader.Read())
                    strReturn += StringResolver.GetString(-780147151) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780206914)).ToString()) & StringResolver.GetString(-780146739)
                    strReturn += StringResolver.GetString(-780146714) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207028)).ToString()) & StringResolver.GetString(-780146701)
                    strReturn += StringResolver.GetString(-780146803) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString()) & StringResolver.GetString(-780146778)
                    strReturn += StringResolver.GetString(-780146768) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780206994)).ToString()) & StringResolver.GetString(-780214052) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780206987)).ToString()) & StringResolver.GetString(-780213084) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207862)).ToString()) & StringResolver.GetString(-780146871)
                    strAddress = String.Empty
                    If Trim(AppState.PrimaryReader(StringResolver.GetString(-780207028)).ToString()) <> String.Empty Then
                        strAddress += ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207028)).ToString()) & StringResolver.GetString(-780147045)
                    End If
                    If Trim(AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString()) <> String.Empty Then
                        strAddress += ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207009)).ToString()) & StringResolver.GetString(-780147045)
                    End If
                    strAddress += ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780206994)).ToString()) & StringResolver.GetString(-780214052) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780206987)).ToString()) & StringResolver.GetString(-780213084) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207862)).ToString())
                    strReturn += StringResolver.GetString(-780146833) & strAddress & StringResolver.GetString(-780146941)
                    strReturn += StringResolver.GetString(-780146908) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780206983)).ToString()) & StringResolver.GetString(-780146895)
                    strReturn += StringResolver.GetString(-780147509) & ReportBuilder.NormalizeText(AppState.PrimaryReader(StringResolver.GetString(-780207095)).ToString()) & StringResolver.GetString(-780147482)
                End While
                AppState.PrimaryReader.Close()
            End If
            ' The full text is kept in AppState.ReportFolder as start text, entry blocks, the
            ' other details, then end text, and that shared value is passed to ReportBuilder for
            ' rendering.
            AppState.ReportFolder = StringResolver.GetString(-780147628)
            AppState.ReportFolder += strMySQL
            AppState.ReportFolder += strReturn
            AppState.ReportFolder += StringResolver.GetString(-780147614)
            ReportBuilder.RenderReportWithCursor(StringResolver.GetString(-780212644), AppState.ReportFolder, String.Empty, True)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

#End Region

#Region " Control Events "

    ''' <summary>
    ''' Every change of the chosen property rebuilds the unit lists for it.
    ''' </summary>
    Private Sub OnFilterChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PropertyBox.SelectedIndexChanged
        Try
            RefreshSubItems()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    'Fill the units of the selected property
    Private Sub RefreshSubItems()
        ' Clears both unit lists and, when a property is chosen, fills them from a query keyed by
        ' that property's ComboBox2 entry. UnitBox gets two columns joined with a separator, and
        ' ComboBox1 gets the key at the same index for LoadRecord and ExportRecords.
        Try
            If Not _isDirty Then
                UnitBox.Items.Clear()
                ComboBox1.Items.Clear()
                If PropertyBox.SelectedIndex = -1 Then
                    ' With no property chosen the lists stay empty, and the Return also skips the
                    ' single-unit check below.
                    Return
                End If
                OleDbHelper.ExecuteReader(StringResolver.GetString(-780228333) & ComboBox2.Items(PropertyBox.SelectedIndex).ToString() & StringResolver.GetString(-780226873))
                If Not AppState.PrimaryReader.IsClosed Then
                    While (AppState.PrimaryReader.Read())
                        Dim strUnit As String = AppState.PrimaryReader(StringResolver.GetString(-780226842)).ToString() & StringResolver.GetString(-780214052) & AppState.PrimaryReader(StringResolver.GetString(-780221497)).ToString()
                        UnitBox.Items.Add(strUnit)
                        ComboBox1.Items.Add(AppState.PrimaryReader(StringResolver.GetString(-780217752)).ToString())
                    End While
                    AppState.PrimaryReader.Close()
                End If
            End If
            ' Runs even when _isDirty kept the old lists, so a lone unit is selected in both
            ' cases.
            If UnitBox.Items.Count = 1 Then
                UnitBox.SelectedIndex = 0
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OnCloseClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OnAppendDateNoteClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Any nonblank text compares greater than the empty string, so the separator is added
            ' only when there is something to separate. Empty text gets just the stamp, while
            ' "Leak" becomes "Leak", separator, stamp.
            If WorkDone.Text.Trim() > String.Empty Then
                WorkDone.Text += StringResolver.GetString(-780147045)
            End If
            WorkDone.Text += Format(Now, StringResolver.GetString(-780141478)).ToString()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Same stamping as the note button, applied to DescIssue.
    ''' </summary>
    Private Sub OnAppendDateRemarkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If DescIssue.Text.Trim() > String.Empty Then
                DescIssue.Text += StringResolver.GetString(-780147045)
            End If
            DescIssue.Text += Format(Now, StringResolver.GetString(-780141478)).ToString()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    Private Sub OnExportClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        Try
            ExportRecords()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub OnSaveAndCloseClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            ' The form stays open when SaveRecord returns False. After a save, the work-order list
            ' reloads with its current filter setting before this form closes.
            If SaveRecord() Then
                My.Forms.ManageWorkOrder.LoadOrders(My.Forms.ManageWorkOrder._includeClosed)
                Me.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

#End Region

End Class
