' Loads an edit form and fills it from the database. The Load handler positions the window and
' sets which controls are enabled. It fills the lookup combos and, when the form's Tag holds a
' nonzero id, calls LoadRecord to populate the fields. Every query goes through
' OleDbHelper.ExecuteReader and is read back from the shared AppState.Reader. Each block checks
' that the reader is open, reads every row and closes it before the next query, so queries run
' strictly one after another. Errors in either loader are caught and logged, not raised to the
' caller.
Partial Public Class EditOccup
    Inherits System.Windows.Forms.Form

    Public Shared Property DefInstance() As EditOccup
        Get
            ' A form that has been closed is disposed, so a new one is built both when none exists
            ' yet and when the cached one is disposed. _creatingInstance is True only while the
            ' constructor runs.
            If _defInstance Is Nothing OrElse _defInstance.IsDisposed Then
                _creatingInstance = True
                _defInstance = New EditOccup
                _creatingInstance = False
            End If
            ' Assigning to the property name sets the Get result, which is always the cached
            ' instance.
            DefInstance = _defInstance
        End Get
        Set(ByVal Value As EditOccup)
            ' Replaces the cached form without disposing the old one; assigning Nothing makes the
            ' next Get build a fresh form.
            _defInstance = Value
        End Set
    End Property

    ''' <summary>
    ''' Order matters here. The combos must be filled before LoadRecord runs, because LoadRecord
    ''' selects entries by searching ComboBox13 and JobIdsCombo for ids. RecordId must also be set
    ''' from Tag first, because some of LoadRecord's queries use it.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Places the form at the origin of its container.
            Me.Top = 0
            Me.Left = 0
            If AppState.AllowEdits Then
                Me.GetCloseButton().Enabled = True
            Else
                Me.GetCloseButton().Enabled = False
            End If
            FillDropdowns()
            LoadLookups()
            LoadLookups2()

            ' CInt of a Tag left as Nothing gives 0, which is treated as a new record. A Tag that
            ' is not numeric throws, and the Catch then skips every step below.
            RecordId = CInt(Me.Tag)

            ' If the license check fails, only CheckBox1 is disabled; the rest of loading
            ' continues.
            If LicenseChecker.CheckHostAccess(StringResolver.GetString(-780207222), False) = False Then
                Me.GetCheckBox1().Enabled = False
            End If
            ' A zero id means there is no stored record: both buttons are hidden and nothing is
            ' loaded. For a real id, LoadRecord decides which of the two buttons shows.
            If CInt(Me.Tag) = 0 Then
                Me.GetButton3().Visible = False
                Me.GetButton2().Visible = False
            Else
                LoadRecord(Me.Tag.ToString)
            End If
        Catch ex As Exception
            ' Any failure stops the remaining load steps, but the form still opens with whatever
            ' was filled so far.
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' ComboBox9 and ComboBox13 are parallel lists: the item at index i in ComboBox9 is shown to
    ''' the user, and the same index in ComboBox13 holds its id. Both get exactly one item per row,
    ''' so their counts stay equal.
    ''' </summary>
    Friend Sub LoadLookups()
        Try
            Me.GetComboBox9().Items.Clear()
            Me.GetComboBox13().Items.Clear()
            Me.GetComboBox9().Items.Add(String.Empty)
            ' LoadRecord passes every ComboBox13 item through CInt, this first placeholder
            ' included. Any item here that is not integer text makes that search loop throw.
            Me.GetComboBox13().Items.Add(StringResolver.GetString(-780212037))
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780224493))
            ' When the reader is not open, the block is skipped and the two lists keep only their
            ' placeholder items.
            If AppState.Reader.IsClosed = False Then
                Do While AppState.Reader.Read
                    Me.GetComboBox9().Items.Add(AppState.Reader(StringResolver.GetString(-780216487)))
                    Me.GetComboBox13().Items.Add(AppState.Reader(StringResolver.GetString(-780216460)))
                Loop
                AppState.Reader.Close()
            End If
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780209921))
            If AppState.Reader.IsClosed = False Then
                Do While AppState.Reader.Read
                    ' Each value goes through CInt, so a non-numeric value throws here and ends
                    ' LoadLookups before the date pickers below are set up.
                    Dim TBL As Integer = CInt(AppState.Reader(StringResolver.GetString(-780207043)).ToString)
                    Dim Recid As Double = CInt(AppState.Reader(StringResolver.GetString(-780207060)).ToString)
                Loop
                AppState.Reader.Close()
            End If
            ' All five pickers start in Custom format with the same resolved pattern. The query
            ' below switches a picker to Short only when it finds a valid date for it.
            Me.GetDateTimePicker1().CustomFormat = StringResolver.GetString(-780213084)
            Me.GetDateTimePicker1().Format = DateTimePickerFormat.Custom
            Me.GetDateTimePicker2().CustomFormat = StringResolver.GetString(-780213084)
            Me.GetDateTimePicker2().Format = DateTimePickerFormat.Custom
            Me.GetDateTimePicker4().CustomFormat = StringResolver.GetString(-780213084)
            Me.GetDateTimePicker4().Format = DateTimePickerFormat.Custom
            Me.GetDateTimePicker3().CustomFormat = StringResolver.GetString(-780213084)
            Me.GetDateTimePicker3().Format = DateTimePickerFormat.Custom
            Me.GetDateTimePicker5().CustomFormat = StringResolver.GetString(-780213084)
            Me.GetDateTimePicker5().Format = DateTimePickerFormat.Custom

            ' The query is keyed by the raw Tag text, so a new record (Tag 0) still runs it. If
            ' several rows come back, the last row's values win.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780242254) & Me.Tag.ToString)
            If AppState.Reader.IsClosed = False Then
                Do While AppState.Reader.Read
                    ' A value that is not a date leaves that picker in the Custom format set
                    ' above, with its text unchanged.
                    If IsDate(AppState.Reader(StringResolver.GetString(-780207376))) Then
                        Me.GetDateTimePicker1().Text = AppState.Reader(StringResolver.GetString(-780207376)).ToString
                        Me.GetDateTimePicker1().Format = DateTimePickerFormat.Short
                    End If
                    If IsDate(AppState.Reader(StringResolver.GetString(-780207378))) Then
                        Me.GetDateTimePicker2().Text = AppState.Reader(StringResolver.GetString(-780207378)).ToString
                        Me.GetDateTimePicker2().Format = DateTimePickerFormat.Short
                    End If
                    If IsDate(AppState.Reader(StringResolver.GetString(-780232356))) Then
                        Me.GetDateTimePicker4().Text = AppState.Reader(StringResolver.GetString(-780232356)).ToString
                        Me.GetDateTimePicker4().Format = DateTimePickerFormat.Short
                    End If
                    If IsDate(AppState.Reader(StringResolver.GetString(-780217534))) Then
                        Me.GetDateTimePicker3().Text = AppState.Reader(StringResolver.GetString(-780217534)).ToString
                        Me.GetDateTimePicker3().Format = DateTimePickerFormat.Short
                    End If
                    If IsDate(AppState.Reader(StringResolver.GetString(-780242324))) Then
                        Me.GetDateTimePicker5().Text = AppState.Reader(StringResolver.GetString(-780242324)).ToString
                        Me.GetDateTimePicker5().Format = DateTimePickerFormat.Short
                    End If
                    ' DBNull.ToString returns an empty string, so a null column clears the control
                    ' instead of throwing.
                    Me.GetComboBox11().Text = AppState.Reader(StringResolver.GetString(-780230935)).ToString
                    Me.GetJobTitleCombo().Text = AppState.Reader(StringResolver.GetString(-780240466)).ToString
                    Me.GetTextBox2().Text = AppState.Reader(StringResolver.GetString(-780240446)).ToString
                Loop
                AppState.Reader.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' RefID goes through CInt for each query, so non-numeric text throws on the first query and
    ''' skips everything else. Later queries use RecordId instead, and the two match only when both
    ''' come from the same Tag.
    ''' </summary>
    Friend Sub LoadRecord(ByVal RefID As String)
        Try
            '---------------------------------------------------------------------
            '                    Fill Occupation Information
            '---------------------------------------------------------------------    
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780242310) & CInt(RefID))
            If AppState.Reader.IsClosed = False Then
                Do While AppState.Reader.Read
                    ' CInt of a DBNull throws, which ends the load here. PendingSecondaryId is not
                    ' reset before this query, so if it returns no rows the field keeps its
                    ' earlier value. That value then decides the button state and the secondary
                    ' lookup below.
                    PendingSecondaryId = CInt(AppState.Reader(StringResolver.GetString(-780217752)))
                    Me.LastName.Text = AppState.Reader(StringResolver.GetString(-780213076)).ToString
                    Me.FirstName.Text = AppState.Reader(StringResolver.GetString(-780213100)).ToString
                    Me.GetSsn().Text = AppState.Reader(StringResolver.GetString(-780246992)).ToString
                    Me.GetHomePhone().Text = AppState.Reader(StringResolver.GetString(-780246647)).ToString
                    Me.GetCellPhone().Text = AppState.Reader(StringResolver.GetString(-780245115)).ToString
                    Me.GetEmpWorkPhone().Text = AppState.Reader(StringResolver.GetString(-780206983)).ToString
                    Me.EmpCompany.Text = AppState.Reader(StringResolver.GetString(-780242372)).ToString
                    Me.EmpAddr1.Text = AppState.Reader(StringResolver.GetString(-780245469)).ToString
                    Me.EmpCity.Text = AppState.Reader(StringResolver.GetString(-780245320)).ToString
                    Me.GetEmpState().Text = AppState.Reader(StringResolver.GetString(-780246861)).ToString
                    Me.EmpZip.Text = AppState.Reader(StringResolver.GetString(-780245288)).ToString
                    Me.AltAddr1.Text = AppState.Reader(StringResolver.GetString(-780240161)).ToString
                    Me.AltAddr2.Text = AppState.Reader(StringResolver.GetString(-780245973)).ToString
                    Me.AltCity.Text = AppState.Reader(StringResolver.GetString(-780245641)).ToString
                    Me.GetComboBox1().Text = AppState.Reader(StringResolver.GetString(-780245950)).ToString
                    Me.AltZip.Text = AppState.Reader(StringResolver.GetString(-780245614)).ToString
                    Me.Auto1.Text = AppState.Reader(StringResolver.GetString(-780243633)).ToString
                    Me.License1.Text = AppState.Reader(StringResolver.GetString(-780241969)).ToString
                    Me.Auto2.Text = AppState.Reader(StringResolver.GetString(-780243679)).ToString
                    Me.License2.Text = AppState.Reader(StringResolver.GetString(-780241966)).ToString
                    Me.DriverLic.Text = AppState.Reader(StringResolver.GetString(-780241959)).ToString
                    Me.Notes.Text = AppState.Reader(StringResolver.GetString(-780246505)).ToString
                Loop
                AppState.Reader.Close()
            End If
            '---------------------------------------------------------------------
            '                    create Dates information
            '---------------------------------------------------------------------
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780241931) & CInt(RefID))
            If AppState.Reader.IsClosed = False Then
                Do While AppState.Reader.Read()
                    ' The column is converted to text before both tests, so a DBNull becomes an
                    ' empty string, fails IsDate, and takes the Else branch. That branch replaces
                    ' the CustomFormat that LoadLookups set with an empty one.
                    If Not IsDBNull(AppState.Reader(StringResolver.GetString(-780207376)).ToString) And IsDate(AppState.Reader(StringResolver.GetString(-780207376)).ToString) Then
                        Me.GetDateTimePicker1().Format = DateTimePickerFormat.Short
                        ' Valid dates are round-tripped through CDate and a resolved format
                        ' pattern before being assigned to Text.
                        Me.GetDateTimePicker1().Text = Format(CDate(AppState.Reader(StringResolver.GetString(-780207376)).ToString), StringResolver.GetString(-780212497))
                    Else
                        Me.GetDateTimePicker1().Format = DateTimePickerFormat.Custom
                        Me.GetDateTimePicker1().CustomFormat = String.Empty
                    End If
                    If Not IsDBNull(AppState.Reader(StringResolver.GetString(-780207378)).ToString) And IsDate(AppState.Reader(StringResolver.GetString(-780207378)).ToString) Then
                        Me.GetDateTimePicker2().Format = DateTimePickerFormat.Short
                        Me.GetDateTimePicker2().Text = Format(CDate(AppState.Reader(StringResolver.GetString(-780207378)).ToString), StringResolver.GetString(-780212497))
                    Else
                        Me.GetDateTimePicker2().Format = DateTimePickerFormat.Custom
                        Me.GetDateTimePicker2().CustomFormat = String.Empty
                    End If
                    If Not IsDBNull(AppState.Reader(StringResolver.GetString(-780232356)).ToString) And IsDate(AppState.Reader(StringResolver.GetString(-780232356)).ToString) Then
                        Me.GetDateTimePicker4().Format = DateTimePickerFormat.Short
                        Me.GetDateTimePicker4().Text = Format(CDate(AppState.Reader(StringResolver.GetString(-780232356)).ToString), StringResolver.GetString(-780212497))
                    Else
                        Me.GetDateTimePicker4().Format = DateTimePickerFormat.Custom
                        Me.GetDateTimePicker4().CustomFormat = String.Empty
                    End If
                    If Not IsDBNull(AppState.Reader(StringResolver.GetString(-780217534)).ToString) And IsDate(AppState.Reader(StringResolver.GetString(-780217534)).ToString) Then
                        Me.GetDateTimePicker3().Format = DateTimePickerFormat.Short
                        Me.GetDateTimePicker3().Text = Format(CDate(AppState.Reader(StringResolver.GetString(-780217534)).ToString), StringResolver.GetString(-780212497))
                    Else
                        Me.GetDateTimePicker3().Format = DateTimePickerFormat.Custom
                        Me.GetDateTimePicker3().CustomFormat = String.Empty
                    End If
                    If Not IsDBNull(AppState.Reader(StringResolver.GetString(-780242324)).ToString) And IsDate(AppState.Reader(StringResolver.GetString(-780242324)).ToString) Then
                        Me.GetDateTimePicker5().Format = DateTimePickerFormat.Short
                        Me.GetDateTimePicker5().Text = Format(CDate(AppState.Reader(StringResolver.GetString(-780242324)).ToString), StringResolver.GetString(-780212497))
                    Else
                        Me.GetDateTimePicker5().Format = DateTimePickerFormat.Custom
                        Me.GetDateTimePicker5().CustomFormat = String.Empty
                    End If
                    Me.GetComboBox11().Text = AppState.Reader(StringResolver.GetString(-780230935)).ToString
                    Me.GetJobTitleCombo().Text = AppState.Reader(StringResolver.GetString(-780240466)).ToString
                    Me.GetTextBox2().Text = AppState.Reader(StringResolver.GetString(-780240446)).ToString
                Loop
                AppState.Reader.Close()
            End If
            ' Exactly one of the two buttons ends up visible. Button2 shows when
            ' PendingSecondaryId is 0, and Button3 shows otherwise.
            If PendingSecondaryId = 0 Then
                Me.GetButton3().Visible = False
                Me.GetButton2().Visible = True
            Else
                Me.GetButton2().Visible = False
                Me.GetButton3().Visible = True
            End If
            ' Each row becomes one item with three columns. The first and third columns become
            ' empty when null; the second relies on DBNull.ToString giving an empty string.
            Me.GetListView2().Items.Clear()
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780242001) & CInt(RefID))
            If AppState.Reader.IsClosed = False Then
                Do While (AppState.Reader.Read)
                    Dim ilv As ListViewItem = New ListViewItem
                    Dim str As String
                    If Not IsDBNull(AppState.Reader(StringResolver.GetString(-780242073))) Then
                        str = AppState.Reader(StringResolver.GetString(-780242073)).ToString
                    Else
                        str = String.Empty
                    End If
                    ilv.Text = str
                    str = AppState.Reader(StringResolver.GetString(-780234335)).ToString
                    ilv.SubItems.Add(str)
                    If Not IsDBNull(AppState.Reader(StringResolver.GetString(-780234313))) Then
                        str = AppState.Reader(StringResolver.GetString(-780234313)).ToString
                    Else
                        str = String.Empty
                    End If
                    ilv.SubItems.Add(str)
                    Me.GetListView2().Items.Add(ilv)
                    ilv = Nothing
                Loop
                AppState.Reader.Close()
            End If
            ' Keyed by RecordId rather than RefID. When several rows come back, each combo shows
            ' the last row's value.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780242061) & RecordId)
            If AppState.Reader.IsClosed = False Then
                Do While (AppState.Reader.Read)
                    Me.GetComboBox8().Text = AppState.Reader(StringResolver.GetString(-780209847)).ToString
                    Me.GetComboBox7().Text = AppState.Reader(StringResolver.GetString(-780234335)).ToString
                    Me.GetComboBox6().Text = AppState.Reader(StringResolver.GetString(-780233639)).ToString
                    Me.GetComboBox5().Text = AppState.Reader(StringResolver.GetString(-780242143)).ToString
                    Me.GetComboBox4().Text = AppState.Reader(StringResolver.GetString(-780242123)).ToString
                    Me.GetComboBox3().Text = AppState.Reader(StringResolver.GetString(-780242119)).ToString
                    Me.GetComboBox2().Text = AppState.Reader(StringResolver.GetString(-780242742)).ToString
                Loop
                AppState.Reader.Close()
            End If
            '---------------------------------------------------------------------
            '                    create & clear listviewitems  History of billing 
            '---------------------------------------------------------------------   
            Me.GetBillingHistoryList().Items.Clear()
            ' Builds a ledger with a running balance. Rows whose type column equals the resolved
            ' marker put their amount in the fourth column and add it to the balance; all others
            ' put it in the third column and subtract it. For example, amounts 100 (marker), 40
            ' (other) and 25 (marker) show balances 100, 60 and 85. Each balance depends on the
            ' row order the query returns.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780242725) & RecordId & StringResolver.GetString(-780242794))
            If AppState.Reader.IsClosed = False Then
                ' Declared once per call, outside the loop, so the balance starts at 0 for each
                ' load and accumulates across rows.
                Dim sumbals As Decimal
                Do While (AppState.Reader.Read)
                    ' Items.Add returns the new item, and the remaining columns are appended to it
                    ' in display order.
                    Dim ltmp As ListViewItem = Me.GetBillingHistoryList().Items.Add(Format(AppState.Reader(StringResolver.GetString(-780210428)), StringResolver.GetString(-780212497)))
                    ltmp.SubItems.Add(AppState.Reader(StringResolver.GetString(-780211046)).ToString)
                    If AppState.Reader(StringResolver.GetString(-780210388)).ToString = StringResolver.GetString(-780228554) Then
                        ltmp.SubItems.Add(String.Empty)
                        ltmp.SubItems.Add(Format(AppState.Reader(StringResolver.GetString(-780211000)), StringResolver.GetString(-780223850)))
                        sumbals = sumbals + CDec(AppState.Reader(StringResolver.GetString(-780211000)))
                    Else
                        ltmp.SubItems.Add(Format(AppState.Reader(StringResolver.GetString(-780211000)), StringResolver.GetString(-780223850)))
                        ltmp.SubItems.Add(String.Empty)
                        sumbals = sumbals - CDec(AppState.Reader(StringResolver.GetString(-780211000)))
                    End If
                    ltmp.SubItems.Add(Format(sumbals, StringResolver.GetString(-780223850)))
                    ltmp = Nothing
                Loop
                AppState.Reader.Close()
            End If
            ' The secondary lookup runs only for a positive id, so a zero or negative id leaves
            ' the job combos as they were.
            If PendingSecondaryId > 0 Then
                Dim jobRecId As Integer
                OleDbHelper.ExecuteReader(StringResolver.GetString(-780242774) & PendingSecondaryId)
                If AppState.Reader.IsClosed = False Then
                    Do While AppState.Reader.Read
                        ' Both variables take the same column, and when several rows return, the
                        ' last one wins.
                        PendingPrimaryId = CInt(AppState.Reader(StringResolver.GetString(-780228943)).ToString)
                        jobRecId = CInt(AppState.Reader(StringResolver.GetString(-780228943)).ToString)
                    Loop
                    AppState.Reader.Close()
                End If
                ' _hasChanges stays True while the selections below change and is set back to
                ' False afterwards. Code that reads it during those SelectedIndex changes sees
                ' True, and the form ends up unchanged.
                _hasChanges = True
                ' The loop bound comes from ComboBox9's count but indexes ComboBox13, which is
                ' valid only because LoadLookups keeps both lists the same length. When no id
                ' matches, both selections are left as they were.
                For objii As Integer = 0 To Me.GetComboBox9().Items.Count - 1
                    If CInt(Me.GetComboBox13().Items(objii).ToString) = jobRecId Then
                        Me.GetComboBox9().SelectedIndex = objii
                        Me.GetComboBox13().SelectedIndex = objii
                        Exit For
                    End If
                Next
                _hasChanges = False
                ' Rebuilds a second parallel pair: the display text goes in JobsCombo and the id
                ' at the same index in JobIdsCombo. Index 0 gets a placeholder in each.
                Me.GetJobsCombo().Items.Clear()
                Me.GetJobIdsCombo().Items.Clear()
                Me.GetJobsCombo().Items.Add(String.Empty).ToString()
                Me.GetJobIdsCombo().Items.Add(StringResolver.GetString(-780212037)).ToString()
                OleDbHelper.ExecuteReader(StringResolver.GetString(-780242853) & jobRecId & StringResolver.GetString(-780242929))
                If AppState.Reader.IsClosed = False Then
                    Do While AppState.Reader.Read
                        ' The display text joins two columns with a resolved separator. The id
                        ' comes from the same column that supplied PendingSecondaryId, so the
                        ' search below can match it.
                        Dim Joblistname As String = AppState.Reader(StringResolver.GetString(-780226842)).ToString & StringResolver.GetString(-780214052) & AppState.Reader(StringResolver.GetString(-780221497)).ToString
                        Me.GetJobsCombo().Items.Add(Joblistname)
                        Me.GetJobIdsCombo().Items.Add(AppState.Reader(StringResolver.GetString(-780217752)).ToString)
                    Loop
                    AppState.Reader.Close()
                End If
                ' The same CInt rule applies here: every JobIdsCombo item, placeholder included,
                ' is converted. A match selects the same index in both combos.
                For zz1 As Integer = 0 To Me.GetJobIdsCombo().Items.Count - 1
                    If CInt(Me.GetJobIdsCombo().Items(zz1).ToString) = PendingSecondaryId Then
                        Me.GetJobsCombo().SelectedIndex = zz1
                        Me.GetJobIdsCombo().SelectedIndex = zz1
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            ' Clears the flag so an exception thrown inside the selection block above does not
            ' leave it True.
            _hasChanges = False
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
End Class
