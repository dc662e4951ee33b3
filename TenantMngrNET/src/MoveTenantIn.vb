''' <summary>
''' A dialog that moves a tenant into a chosen property unit: it lists properties, loads that
''' property's units, and on save writes lease dates, links the tenant to the unit and records each
''' nonzero due or paid amount. Hidden combo boxes run parallel to the visible ones and hold the
''' database key at the same index. Amounts and pending selections come from and return to
''' EditOccup.DefInstance, which also learns through DialogAccepted whether the move was saved. The
''' DoSelect flag stops unit reloads and total recalculation while the load handler fills controls
''' programmatically.
''' </summary>
Public Class MoveTenantIn

    ''' <summary>
    ''' True blocks UpdateUnits and both total handlers. It starts True so events raised while the
    ''' form initializes do nothing, and after the load handler finishes it stays False, so user
    ''' edits recalculate.
    ''' </summary>
    Private DoSelect As Boolean = True
    ''' <summary>
    ''' Key of the tenant being moved, read from Tag at load; Save_Click uses it in every Person
    ''' update and NewDue insert.
    ''' </summary>
    Private CurrentTenant As Integer

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' On load, prefills the amounts from EditOccup.DefInstance, shows the two totals and reselects
    ''' that instance's pending property and unit. Tag must hold the tenant's DordeTiaID before the
    ''' form is shown.
    ''' </summary>
    Private Sub UsersReadData(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Tag is converted implicitly to Integer, so a Tag that is not numeric throws here and
            ' the rest of the load is skipped and logged.
            CurrentTenant = Tag
            UsersReadData()
            ' Held True while the six amount boxes are filled, so their TextChanged handlers exit
            ' instead of parsing boxes not yet set.
            DoSelect = True

            RentDue.Text = Format(EditOccup.DefInstance._rentAmount, "##,##0.00")
            RentPaid.Text = Format(EditOccup.DefInstance._balanceDue, "##,##0.00")
            DepositDue.Text = Format(EditOccup.DefInstance._depositAmount, "##,##0.00")
            DepositPaid.Text = Format(EditOccup.DefInstance._prepaidAmount, "##,##0.00")
            OtherDue.Text = Format(EditOccup.DefInstance._feeAmount, "##,##0.00")
            OtherPaid.Text = Format(EditOccup.DefInstance._lateFee, "##,##0.00")

            ' The totals are computed directly here once all six boxes hold values. For example,
            ' 1,200.00 rent, 500.00 deposit and 0.00 other give an Amount of 1700.
            DoSelect = False

            Amount.Text = Format(CDec(RentDue.Text) + CDec(DepositDue.Text) + CDec(OtherDue.Text), "##,###.##")
            TotalPaid.Text = Format(CDec(RentPaid.Text) + CDec(DepositPaid.Text) + CDec(OtherPaid.Text), "##,###.##")

            ' Set True again so that selecting the property below fires UpdateUnits without
            ' effect; the units are loaded once, explicitly, after the selection.
            DoSelect = True

            For i = 0 To PropertyBox.Items.Count - 1
                ' ComboBox2 runs parallel to PropertyBox: the same index holds that property's
                ' DordeTiaID. The two lists must always be filled and cleared together.
                If CInt(ComboBox2.Items(i).ToString) = EditOccup.DefInstance.PendingPrimaryId Then
                    PropertyBox.SelectedIndex = i
                    ComboBox2.SelectedIndex = i
                    Exit For
                End If
            Next
            ' From here on DoSelect stays False, so selecting the unit below runs
            ' UnitBox_SelectedIndexChanged in full, which replaces the due amounts with that
            ' unit's rent and deposit and recalculates Amount.
            DoSelect = False
            UpdateUnits()
            ' ComboBox1 runs parallel to UnitBox in the same way, holding each unit's MeterID,
            ' which is compared with PendingSecondaryId.
            For i = 0 To UnitBox.Items.Count - 1
                If CInt(ComboBox1.Items(i).ToString) = EditOccup.DefInstance.PendingSecondaryId Then
                    UnitBox.SelectedIndex = i
                    ComboBox1.SelectedIndex = i
                    Exit For
                End If
            Next
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the grid's five read-only columns and refills the property list together with its
    ''' parallel key list, using the shared AppState.PrimaryReader that OleDbHelper.ExecuteReader
    ''' leaves open.
    ''' </summary>
    Private Sub UsersReadData()
        Try
            DataGridView1.Columns.Clear()

            Dim myItem As New DataGridViewTextBoxColumn
            myItem.HeaderText = "Description"
            myItem.MaxInputLength = 250
            myItem.ReadOnly = True
            DataGridView1.Columns.Add(myItem)
            myItem = Nothing

            myItem = New DataGridViewTextBoxColumn
            myItem.HeaderText = "Amount"
            myItem.MaxInputLength = 15
            myItem.ReadOnly = True
            DataGridView1.Columns.Add(myItem)
            myItem = Nothing

            myItem = New DataGridViewTextBoxColumn
            myItem.HeaderText = "Type"
            myItem.ReadOnly = True
            DataGridView1.Columns.Add(myItem)

            myItem = New DataGridViewTextBoxColumn
            myItem.HeaderText = "Paid Date"
            myItem.ReadOnly = True
            DataGridView1.Columns.Add(myItem)
            myItem = Nothing

            myItem = New DataGridViewTextBoxColumn
            myItem.ReadOnly = True
            myItem.HeaderText = "Due Date"
            DataGridView1.Columns.Add(myItem)
            myItem = Nothing

            PropertyBox.Items.Clear()
            ComboBox2.Items.Clear()

            ' The columns must exist before UnitBox_SelectedIndexChanged writes cells 0 to 4 by
            ' position.
            OleDbHelper.ExecuteReader("SELECT * FROM EstatePropr")

            ' IsClosed is checked on every pass, so a reader that was never opened or was closed
            ' simply yields an empty list.
            Do While AppState.PrimaryReader.IsClosed = False AndAlso AppState.PrimaryReader.Read
                PropertyBox.Items.Add(AppState.PrimaryReader.Item("OfficialName"))
                ComboBox2.Items.Add(AppState.PrimaryReader.Item("DordeTiaID"))
            Loop

            ' The reader is shared with every other query on this form, so it is closed here
            ' before UpdateUnits or the unit handler opens the next one.
            If AppState.PrimaryReader.IsClosed = False Then
                AppState.PrimaryReader.Close()
            End If

        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Try
            ' Tells the calling form that nothing was saved, so it can ignore the pending ids.
            EditOccup.DefInstance.DialogAccepted = False
            Me.Close()
        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Button.Click
        Try
            Dim DepositAmount, RentAmount, OtherAmount, DepositPaidAmount, RentPaidAmount, OtherPaidAmount As Decimal

            DepositAmount = 0
            RentAmount = 0
            OtherAmount = 0
            DepositPaidAmount = 0
            RentPaidAmount = 0
            OtherPaidAmount = 0

            ' The unit's key comes from ComboBox1 at UnitBox's index; with no unit selected the
            ' index is -1, this line throws, and nothing is written.
            Dim PropID As Integer = CInt(ComboBox1.Items(UnitBox.SelectedIndex).ToString)
            Dim tmpSQL As String
            tmpSQL = "SELECT * FROM RentalLease WHERE DordeTiaID = " & PropID
            OleDbHelper.ExecuteNonQuery(tmpSQL)
            ' The RentalLease row for the unit gets ISO-formatted start and end dates, today as
            ' the initiation date, and the selected term, or 0 when none is chosen.
            tmpSQL = "UPDATE RentalLease SET "
            tmpSQL = tmpSQL & "LeaseBegins = '" & Format(CDate(LeaseBegins.Text), "yyyy-MM-dd") & "', "
            tmpSQL = tmpSQL & "LeaseEnds = '" & Format(CDate(LeaseEnds.Text), "yyyy-MM-dd") & "', "
            tmpSQL = tmpSQL & "InitiatedDate = '" & Format(Now(), "yyyy-MM-dd") & "', "
            tmpSQL = tmpSQL & "LeasePeriod = " & IIf(LeaseTerm.SelectedIndex = -1, "0", LeaseTerm.Text) & " "
            tmpSQL = tmpSQL & "WHERE DordeTiaID = " & PropID
            OleDbHelper.ExecuteNonQuery(tmpSQL)
            ' StatusID 7 combined with BillingID is the pair that UnitBox_SelectedIndexChanged
            ' filters on to list a unit's occupant rows.
            tmpSQL = "UPDATE Person SET "
            tmpSQL = tmpSQL & "BillingID = " & PropID
            tmpSQL &= ", StatusID = 7"
            tmpSQL = tmpSQL & " WHERE DordeTiaID = " & CurrentTenant
            OleDbHelper.ExecuteNonQuery(tmpSQL)
            ' A separate update copies the term to the tenant, and adds each lease date only when
            ' its text parses as a date, passing the text unformatted.
            tmpSQL = "UPDATE [Person] SET "
            If LeaseTerm.SelectedIndex = -1 Then
                tmpSQL &= "LeasePeriod = 0"
            Else
                tmpSQL = tmpSQL & "LeasePeriod = " & LeaseTerm.Text
            End If
            If IsDate(LeaseBegins.Text) Then
                tmpSQL = tmpSQL & ", LeaseBegins = '" & LeaseBegins.Text & "'"
            End If
            If IsDate(LeaseEnds.Text) Then
                tmpSQL = tmpSQL & ", LeaseEnds = '" & LeaseEnds.Text & "'"
            End If
            tmpSQL = tmpSQL & " WHERE DordeTiaID = " & CurrentTenant
            OleDbHelper.ExecuteNonQuery(tmpSQL)

            ' Parsing happens only after the three updates have run, so a box that CDec cannot
            ' read stops the inserts below while the lease and person rows stay written.
            RentAmount = CDec(RentDue.Text)
            RentPaidAmount = CDec(RentPaid.Text)
            DepositAmount = CDec(DepositDue.Text)
            DepositPaidAmount = CDec(DepositPaid.Text)
            OtherAmount = CDec(OtherDue.Text)
            OtherPaidAmount = CDec(OtherPaid.Text)

            ' Each of the six amounts is inserted as its own NewDue row dated today, tagged with
            ' its type; zero or negative amounts add no row.
            If RentAmount > 0 Then
                tmpSQL = "INSERT INTO [NewDue] (DordeTiaID, PersonID, DueDate, DueType, Amount) VALUES (" _
                    & PropID & ", " & CurrentTenant & ", '" _
                    & Format(Now(), "yyyy-MM-dd") & "', 'Rent', " _
                    & RentAmount & ")"
                OleDbHelper.ExecuteNonQuery(tmpSQL)
            End If

            If RentPaidAmount > 0 Then
                tmpSQL = "INSERT INTO [NewDue] (DordeTiaID, PersonID, DueDate, DueType, Amount) VALUES (" _
                    & PropID & ", " & CurrentTenant & ", '" _
                    & Format(Now(), "yyyy-MM-dd") & "', 'Rent Paid', " _
                    & RentPaidAmount & ")"
                OleDbHelper.ExecuteNonQuery(tmpSQL)
            End If

            If DepositAmount > 0 Then
                tmpSQL = "INSERT INTO [NewDue] (DordeTiaID, PersonID, DueDate, DueType, Amount) VALUES (" _
                    & PropID & ", " & CurrentTenant & ", '" _
                    & Format(Now(), "yyyy-MM-dd") & "', 'Deposit', " _
                    & DepositAmount & ")"
                OleDbHelper.ExecuteNonQuery(tmpSQL)
            End If

            If DepositPaidAmount > 0 Then
                tmpSQL = "INSERT INTO [NewDue] (DordeTiaID, PersonID, DueDate, DueType, Amount) VALUES (" _
                    & PropID & ", " & CurrentTenant & ", '" _
                    & Format(Now(), "yyyy-MM-dd") & "', 'Deposit Paid', " _
                    & DepositPaidAmount & ")"
                OleDbHelper.ExecuteNonQuery(tmpSQL)
            End If

            If OtherAmount > 0 Then
                tmpSQL = "INSERT INTO [NewDue] (DordeTiaID, PersonID, DueDate, DueType, Amount) VALUES (" _
                    & PropID & ", " & CurrentTenant & ", '" _
                    & Format(Now(), "yyyy-MM-dd") & "', 'Other', " _
                    & OtherAmount & ")"
                OleDbHelper.ExecuteNonQuery(tmpSQL)
            End If

            If OtherPaidAmount > 0 Then
                tmpSQL = "INSERT INTO [NewDue] (DordeTiaID, PersonID, DueDate, DueType, Amount) VALUES (" _
                    & PropID & ", " & CurrentTenant & ", '" _
                    & Format(Now(), "yyyy-MM-dd") & "', 'Other Paid', " _
                    & OtherPaidAmount & ")"
                OleDbHelper.ExecuteNonQuery(tmpSQL)
            End If

            ' The selected keys are handed back so that the next load of this form reselects the
            ' same property and unit.
            EditOccup.DefInstance.PendingPrimaryId = CInt(ComboBox2.Items(PropertyBox.SelectedIndex))
            EditOccup.DefInstance.PendingSecondaryId = CInt(ComboBox1.Items(UnitBox.SelectedIndex))
            EditOccup.DefInstance.DialogAccepted = True

            Me.Close()

        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try

    End Sub

    Private Sub PropertyBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertyBox.SelectedIndexChanged
        Try
            ' Reloading units clears UnitBox, which also clears the grid through
            ' UnitBox_SelectedIndexChanged.
            UpdateUnits()
        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub

    Private Sub UpdateUnits()
        Try
            ' Skipped entirely while DoSelect is True, leaving the current unit lists untouched.
            If DoSelect = False Then
                UnitBox.Items.Clear()
                ComboBox1.Items.Clear()
                If PropertyBox.SelectedIndex = -1 Then
                    Exit Sub
                End If
                ' With no property selected the lists stay empty; otherwise the property key is
                ' taken from ComboBox2 at the same index.
                OleDbHelper.ExecuteReader("SELECT * FROM AppUnit WHERE (DordeTiaID = " & ComboBox2.Items(PropertyBox.SelectedIndex).ToString & ") ")

                If AppState.PrimaryReader.IsClosed = False Then
                    Do While AppState.PrimaryReader.Read

                        ' The visible entry joins UnitID and Unit, so UnitID 3 and Unit B show as
                        ' "3, B", while ComboBox1 gets that unit's MeterID at the same index.
                        Dim appm As String = AppState.PrimaryReader.Item("UnitID").ToString & ", " & AppState.PrimaryReader.Item("Unit").ToString

                        UnitBox.Items.Add(appm)
                        ComboBox1.Items.Add(AppState.PrimaryReader.Item("MeterID").ToString)

                    Loop

                    AppState.PrimaryReader.Close()
                End If
            End If
        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub

    Private Sub UnitBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitBox.SelectedIndexChanged

        Try
            ' The grid is emptied first, so deselecting a unit leaves it blank.
            DataGridView1.Rows.Clear()
            If UnitBox.SelectedIndex = -1 Then Exit Sub
            ' Lists the Person rows that Save_Click would have linked to this unit, reading the
            ' Description, Amount, Type, PaidDate and DueDate columns into cells 0 to 4; dates
            ' that do not parse become empty cells.
            OleDbHelper.ExecuteReader("SELECT * FROM Person WHERE StatusID = 7 AND BillingID = " & ComboBox1.Items(UnitBox.SelectedIndex).ToString)
            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read
                    DataGridView1.Rows.Add()
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Value = AppState.PrimaryReader.Item("Description").ToString
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Value = Format(CDec(AppState.PrimaryReader.Item("Amount").ToString), "##,###.##")
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(2).Value = AppState.PrimaryReader.Item("Type").ToString
                    If IsDate(AppState.PrimaryReader.Item("PaidDate")) = True Then
                        DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(3).Value = Format(CDate(AppState.PrimaryReader.Item("PaidDate").ToString), "yyyy-MM-dd")
                    Else
                        DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(3).Value = String.Empty
                    End If
                    If IsDate(AppState.PrimaryReader.Item("DueDate")) = True Then
                        DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(4).Value = Format(CDate(AppState.PrimaryReader.Item("DueDate").ToString), "yyyy-MM-dd")
                    Else
                        DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(4).Value = String.Empty
                    End If
                Loop

                AppState.PrimaryReader.Close()
            End If

            ' The same key is used to look up the unit's rent and deposit; if several rows match,
            ' the last one read sets the boxes.
            OleDbHelper.ExecuteReader("SELECT * FROM EstateUnits WHERE DordeTiaID = " & Me.ComboBox1.Items(Me.UnitBox.SelectedIndex).ToString)

            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read
                    Me.RentDue.Text = Format(CDec(AppState.PrimaryReader.Item("UnitRent").ToString), "##,##0.00")

                    Me.DepositDue.Text = Format(CDec(AppState.PrimaryReader.Item("SecDeposit").ToString), "##,##0.00")
                    ' Other charges are reset to zero on each unit change, which with DoSelect
                    ' False recalculates Amount through RentDue_TextChanged.
                    Me.OtherDue.Text = "0.00"
                Loop

                AppState.PrimaryReader.Close()
            End If

        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try

    End Sub

    Private Sub RentDue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherDue.TextChanged, RentDue.TextChanged, DepositDue.TextChanged
        Try

            ' While DoSelect is True the boxes may be half filled, and CDec on an empty box would
            ' throw.
            If DoSelect = True Then
                Exit Sub
            End If
            Amount.Text = Format(CDec(RentDue.Text) + CDec(DepositDue.Text) + CDec(OtherDue.Text), "##,###.##")

        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates TotalPaid from the three paid boxes, under the same DoSelect guard as the due
    ''' total.
    ''' </summary>
    Private Sub RentPaid_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OtherPaid.TextChanged, RentPaid.TextChanged, DepositPaid.TextChanged
        Try

            If DoSelect = True Then
                Exit Sub
            End If
            TotalPaid.Text = Format(CDec(RentPaid.Text) + CDec(DepositPaid.Text) + CDec(OtherPaid.Text), "##,###.##")

        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub

    Private Sub NameTest_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeaseEnds.ValueChanged, LeaseBegins.ValueChanged
        Try
            ' Both pickers share this handler, and the sender is matched by its Name read
            ' late-bound; only a change to LeaseBegins has an effect.
            Dim TestControl As String = sender.name.ToString
            If TestControl = "LeaseBegins" Then
                LeaseBegins.Update()
                If LeaseTerm.SelectedIndex > -1 Then
                    ' The end date is the start plus the term in months, so a 12-month term ends
                    ' twelve months after the start; DateAdd clamps to the last day of a shorter
                    ' month.
                    LeaseEnds.Text = DateAdd(DateInterval.Month, CInt(LeaseTerm.Text), CDate(LeaseBegins.Text))
                End If
            End If
        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub

    Private Sub LeaseTerm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeaseTerm.SelectedIndexChanged
        Try
            If LeaseTerm.SelectedIndex > -1 Then
                ' Selecting a term recomputes the end date the same way, provided a start date is
                ' present; a term whose text is not numeric throws in CInt and is logged.
                If LeaseBegins.Text <> String.Empty Then
                    Me.LeaseEnds.Text = DateAdd(DateInterval.Month, CInt(LeaseTerm.Text), CDate(LeaseBegins.Text))
                End If
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
End Class
