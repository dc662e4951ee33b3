' Runs the move-out step for one tenant occupancy, which is opened from the EditOccup form; that
' form's current record id and pending secondary id supply the occupancy and tenant ids. On load,
' it builds an empty notes grid. It then reads advance payments and two recorded balances to show
' an explanatory message, a paid amount and a net total. On Save, it runs update statements
' through OleDbHelper, zeroes the occupancy's payment columns, and writes each filled grid row to
' NotesDetail, plus two summary rows when the net total is positive. Every query is read through
' the shared AppState.PrimaryReader, so each read loop closes it before the next query is issued.
Imports DordeTia
Imports System.Data.OleDb

''' <summary>
''' The form's state is the two ids captured on load and the carried-forward amount that loadOccup
''' works out and the Save handler reuses.
''' </summary>
Public Class MoveTenantOut

    ''' <summary>
    ''' Occupancy id taken from EditOccup's RecordId; every query here that filters by OccupID uses
    ''' it.
    ''' </summary>
    Private MyOccupID As Int32
    ''' <summary>
    ''' Tenant id taken from EditOccup's PendingSecondaryId; it is also written as TempNoteID in
    ''' every NotesDetail insert.
    ''' </summary>
    Private MyTenantID As Int32
    Private ExistingDate As Boolean = False
    ''' <summary>
    ''' Set by loadOccup to the regular balance minus the recent balance when that difference is
    ''' positive, and to zero otherwise; Save stores it as the amount of the "this occupation cycle"
    ''' note.
    ''' </summary>
    Private PaymentAmt As Decimal = 0

    Private Sub DefaultEntry(ByVal Sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both ids must be read before loadOccup runs, because its queries are built from
            ' them.
            MyOccupID = EditOccup.DefInstance.RecordId
            MyTenantID = EditOccup.DefInstance.PendingSecondaryId
            Call loadOccup()
            ' The caption joins EditOccup's first and last name boxes, followed by a resolved
            ' text.
            Me.PaneCaption2.Caption = "Tenant: " & EditOccup.DefInstance.FirstName.Text & " " & EditOccup.DefInstance.LastName.Text & StringResolver.GetString(-780217760)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the grid with date, details and balance columns, then runs three queries in a fixed
    ''' order: advance payments, the occupancy's regular balance, and the advance payments' recent
    ''' balance. From the two balances it sets Label2, TotalPaid and PaymentAmt.
    ''' </summary>
    Private Sub loadOccup()
        Try
            Dim RecentBal As Decimal = 0
            Dim RegBal As Decimal = 0
            ' Clearing the columns first means a repeated call does not add a second set of
            ' columns.
            Me.DataGridView1.Columns.Clear()
            Dim oColumnCombo As System.Windows.Forms.DataGridViewComboBoxColumn
            Dim oColumnDate As New CalendarColumn
            oColumnDate.HeaderText = "Date"
            Me.DataGridView1.Columns.Add(oColumnDate)
            oColumnDate = Nothing
            Dim dgv As New System.Windows.Forms.DataGridViewTextBoxColumn
            dgv.HeaderText = "Account Information"
            ' Caps the details text at 255 characters; this text is later stored in
            ' NotesDetail.Details.
            dgv.MaxInputLength = 255
            Me.DataGridView1.Columns.Add(dgv)
            dgv = Nothing
            dgv = New System.Windows.Forms.DataGridViewTextBoxColumn
            dgv.HeaderText = "Balance"
            Me.DataGridView1.Columns.Add(dgv)
            oColumnCombo = Nothing
            ' TotalPaid starts at 0.00, so it keeps that value when no advance payment row is
            ' found.
            Me.TotalPaid.Text = "0.00"
            Dim strSQL As String = "SELECT * FROM AdvPayment WHERE TenantID=" & MyTenantID.ToString & " AND OccupID=" & MyOccupID.ToString & _
                                  " ORDER BY DoneDate DESC"
            Call OleDbHelper.ExecuteReader(strSQL)
            If AppState.PrimaryReader.IsClosed = False Then
                ' Each row overwrites both boxes. Because the rows are sorted by DoneDate
                ' descending, the values left are from the last row read, which is the one with
                ' the earliest DoneDate.
                Do While AppState.PrimaryReader.Read
                    Me.Amount.Text = Format(CDec(AppState.PrimaryReader.Item("Paid").ToString), "##,###,##0.00")
                    Me.TotalPaid.Text = Format(CDec(AppState.PrimaryReader.Item("Paid").ToString), "##,###,##0.00")
                Loop
                AppState.PrimaryReader.Close()
            End If
            strSQL = "SELECT * FROM Occupation WHERE TenantID=" & MyTenantID.ToString & " AND OccupID=" & MyOccupID.ToString
            Call OleDbHelper.ExecuteReader(strSQL)
            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read
                    ' Only numeric RegBalance values are taken. With several rows the last numeric
                    ' one wins; with none, RegBal stays 0.
                    If Not IsDBNull(AppState.PrimaryReader.Item("RegBalance").ToString) And IsNumeric(AppState.PrimaryReader.Item("RegBalance").ToString) Then
                        RegBal = CDec(AppState.PrimaryReader.Item("RegBalance").ToString)
                    End If
                Loop
                AppState.PrimaryReader.Close()
            End If

            strSQL = "SELECT * FROM AdvPayment WHERE TenantID=" & MyTenantID.ToString & " AND OccupID=" & MyOccupID.ToString
            Call OleDbHelper.ExecuteReader(strSQL)
            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read
                    ' Applies the same rule to the AdvPayment rows to give RecentBal.
                    If Not IsDBNull(AppState.PrimaryReader.Item("RegBalance").ToString) And IsNumeric(AppState.PrimaryReader.Item("RegBalance").ToString) Then
                        RecentBal = CDec(AppState.PrimaryReader.Item("RegBalance").ToString)
                    End If
                Loop
                AppState.PrimaryReader.Close()
            End If

            ' Example: RegBal 500 and RecentBal 200 give a difference of 300, so PaymentAmt is
            ' 300. With Amount 1,000.00, TotalPaid becomes 700.00. With Amount 250.00, 250 minus
            ' 300 is negative, so TotalPaid shows 0.00.
            If (RegBal - RecentBal) > 0 Then
                Me.Label2.Text = "There is unpaid account amount in the sum of $" & Format(Math.Abs(RegBal - RecentBal), "##,###,##0.00") & _
                                 " recorded for this tenant's occupancy. Therefore, the occupation balance brought forward " & _
                                 "to the new occupancy cycle will be recorded automatically. Your current balance if difference " & _
                                 "of tenant regular balance and the latest recent balance brought forward."
                PaymentAmt = Math.Abs(RegBal - RecentBal)
                If (CDec(Me.Amount.Text) - (RegBal - RecentBal)) > 0 Then
                    Me.TotalPaid.Text = Format(CDec(Me.Amount.Text) - (RegBal - RecentBal), "##,###,##0.00")
                Else
                    Me.TotalPaid.Text = "0.00"
                End If
            Else
                Me.Label2.Text = "There is no balance brought foward recorded for this tenant's occupancy. Therefore. no additional " & _
                                 "occupation balance brought forward to the new occupancy cycle. Your current balance if total " & _
                                 "occupation late charges and regular amount."
                ' This branch runs when RegBal is not above RecentBal. Example: RegBal 200,
                ' RecentBal 250 and Amount 30 give (250 - 200) - 30 = 20.00. A zero or negative
                ' result here means Save adds no summary notes.
                Me.TotalPaid.Text = Format((RecentBal - RegBal) - CDec(Me.Amount.Text), "##,###,##0.00")
                PaymentAmt = 0
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
    ''' <summary>
    ''' Counts the Occupation rows whose TenantOccupID equals the tenant id. If the count is above
    ''' 1, it asks for confirmation and runs the two resolved statements only on Yes; otherwise it
    ''' runs them directly. The zeroing, date update, grid inserts and summary inserts below run in
    ''' both cases, including after a No answer.
    ''' </summary>
    Private Sub MoveOutTenantRow(ByVal Sender As Object, ByVal e As System.EventArgs) Handles Save_Button.Click
        Try
            Dim ExistingReading As Boolean = False
            Dim SQLCounter As Integer = 0
            Dim strSQL As String
            Call OleDbHelper.ExecuteReader("SELECT COUNT(TenantOccupID) AS CntUnpaid FROM Occupation WHERE TenantOccupID=" & MyTenantID.ToString)
            If AppState.PrimaryReader.IsClosed = False Then
                Do While AppState.PrimaryReader.Read
                    If CInt(AppState.PrimaryReader.Item("CntUnpaid").ToString) > 1 Then
                        ExistingReading = True
                    End If
                Loop
                AppState.PrimaryReader.Close()
            End If
            If ExistingReading Then
                If MsgBox("Caution! the current balance will be included in the old record of tenant occupancy. The data has already recorded" & _
                    " of the tenant's occupation. Are you sure to update the move-out tenant?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' The first statement splices in the DatePayment and ReadyMove texts exactly
                    ' as typed, followed by the tenant id.
                    strSQL = StringResolver.GetString(-780253653) & Me.DatePayment.Text & StringResolver.GetString(-780253194) & _
                             Me.ReadyMove.Text & StringResolver.GetString(-780253299) & MyTenantID.ToString
                    SQLCounter += OleDbHelper.ExecuteNonQuery(strSQL)
                    strSQL = StringResolver.GetString(-780223723)
                    ' Today's date, formatted MM/dd/yyyy, is spliced between resolved pieces
                    ' several times, and the statement ends with the tenant id.
                    strSQL = strSQL & StringResolver.GetString(-780252145) & Format(Now, "MM/dd/yyyy") & StringResolver.GetString(-780217111)
                    strSQL = strSQL & StringResolver.GetString(-780252135) & Format(Now, "MM/dd/yyyy") & StringResolver.GetString(-780217111)
                    strSQL &= StringResolver.GetString(-780253275)
                    strSQL &= StringResolver.GetString(-780253253)
                    strSQL &= StringResolver.GetString(-780253358)
                    strSQL &= StringResolver.GetString(-780253330)
                    strSQL &= StringResolver.GetString(-780253435)
                    strSQL &= StringResolver.GetString(-780253414)
                    strSQL = strSQL & StringResolver.GetString(-780253388) & Format(Now, "MM/dd/yyyy") & StringResolver.GetString(-780217111)
                    strSQL = strSQL & StringResolver.GetString(-780254003) & Format(Now, "MM/dd/yyyy") & StringResolver.GetString(-780217111)
                    strSQL &= StringResolver.GetString(-780253981)
                    strSQL = strSQL & StringResolver.GetString(-780252099) & Format(Now, "MM/dd/yyyy") & StringResolver.GetString(-780217111)
                    strSQL = strSQL & StringResolver.GetString(-780254074) & Format(Now, "MM/dd/yyyy") & StringResolver.GetString(-780217111)
                    strSQL &= StringResolver.GetString(-780254061)
                    strSQL &= StringResolver.GetString(-780254026)
                    strSQL = strSQL & StringResolver.GetString(-780217949) & MyTenantID.ToString
                    SQLCounter += OleDbHelper.ExecuteNonQuery(strSQL)
                End If
            Else
                ' Builds the same two statements as the Yes branch, without asking for
                ' confirmation.
                strSQL = StringResolver.GetString(-780253653) & Me.DatePayment.Text & StringResolver.GetString(-780253194) & _
                         Me.ReadyMove.Text & StringResolver.GetString(-780253299) & MyTenantID.ToString
                SQLCounter += OleDbHelper.ExecuteNonQuery(strSQL)
                strSQL = StringResolver.GetString(-780223723)
                strSQL = strSQL & StringResolver.GetString(-780252145) & Format(Now, "MM/dd/yyyy") & StringResolver.GetString(-780217111)
                strSQL = strSQL & StringResolver.GetString(-780252135) & Format(Now, "MM/dd/yyyy") & StringResolver.GetString(-780217111)
                strSQL &= StringResolver.GetString(-780253275)
                strSQL &= StringResolver.GetString(-780253253)
                strSQL &= StringResolver.GetString(-780253358)
                strSQL &= StringResolver.GetString(-780253330)
                strSQL &= StringResolver.GetString(-780253435)
                strSQL &= StringResolver.GetString(-780253414)
                strSQL = strSQL & StringResolver.GetString(-780253388) & Format(Now, "MM/dd/yyyy") & StringResolver.GetString(-780217111)
                strSQL = strSQL & StringResolver.GetString(-780254003) & Format(Now, "MM/dd/yyyy") & StringResolver.GetString(-780217111)
                strSQL &= StringResolver.GetString(-780253981)
                strSQL = strSQL & StringResolver.GetString(-780252099) & Format(Now, "MM/dd/yyyy") & StringResolver.GetString(-780217111)
                strSQL = strSQL & StringResolver.GetString(-780254074) & Format(Now, "MM/dd/yyyy") & StringResolver.GetString(-780217111)
                strSQL &= StringResolver.GetString(-780254061)
                strSQL &= StringResolver.GetString(-780254026)
                strSQL = strSQL & StringResolver.GetString(-780217949) & MyTenantID.ToString
                SQLCounter += OleDbHelper.ExecuteNonQuery(strSQL)
            End If
            ' Resets every listed payment column and PreviousBalance to zero for this occupancy,
            ' matching on OccupID rather than the tenant id.
            strSQL = "Update Occupation set TotalPayment=0,OddBalTotalPayment=0,MonthPayment=0,ODDMonthPayment=0,"
            strSQL &= "FloorPayment=0,ParkingPayment=0,MiscPayment=0,SafePayment=0,LaundryPayment=0,PreviousBalance=0"
            strSQL = strSQL & " where OccupID=" & MyOccupID.ToString
            SQLCounter += OleDbHelper.ExecuteNonQuery(strSQL)
            strSQL = StringResolver.GetString(-780241027)
            ' Splices the DatePayment text between resolved pieces and limits the update to this
            ' occupancy.
            strSQL = strSQL & StringResolver.GetString(-780254102) & Me.DatePayment.Text & StringResolver.GetString(-780217111)
            strSQL = strSQL & " where OccupID=" & MyOccupID.ToString
            SQLCounter += OleDbHelper.ExecuteNonQuery(strSQL)
            ' A grid row is saved only when both its details and balance cells hold values. The
            ' date cell is converted with CDate, and apostrophes in the details are doubled so the
            ' quoted literal stays intact. These inserts are not added to SQLCounter.
            For a As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                If Not Me.DataGridView1.Rows(a).Cells(1).Value Is Nothing And Not Me.DataGridView1.Rows(a).Cells(2).Value Is Nothing Then
                    Dim strT As String = "INSERT INTO NotesDetail (TempNoteID,OccupID,SortDate,Details,Amount) values (" & MyTenantID.ToString & "," & _
                                      MyOccupID.ToString & ",'" & Format(CDate(Me.DataGridView1.Rows(a).Cells(0).Value), "MM/dd/yyyy").ToString & _
                                      "','" & Me.DataGridView1.Rows(a).Cells(1).Value.ToString.Replace("'", "''") & _
                                      "'," & CDec(Me.DataGridView1.Rows(a).Cells(2).Value).ToString & ")"
                    OleDbHelper.ExecuteNonQuery(strT)
                End If
            Next
            ' The two summary notes are written only when the net total is positive: one carries
            ' TotalPaid and the other carries PaymentAmt, which can be 0.
            If CDec(Me.TotalPaid.Text) > 0 Then
                SQLCounter += OleDbHelper.ExecuteNonQuery("INSERT INTO NotesDetail (TempNoteID,OccupID,SortDate,Details,Amount) values (" & MyTenantID.ToString & "," & MyOccupID.ToString & _
                                ",'" & Format(Now, "MM/dd/yyyy") & "','Total Paid by Tenant - Balance brought forward'," & CDec(Me.TotalPaid.Text) & ")")
                SQLCounter += OleDbHelper.ExecuteNonQuery("INSERT INTO NotesDetail (TempNoteID,OccupID,SortDate,Details,Amount) values (" & MyTenantID.ToString & "," & MyOccupID.ToString & _
                                ",'" & Format(Now, "MM/dd/yyyy") & "','Total Paid by Tenant - this occupation cycle'," & PaymentAmt & ")")
            End If
            ' SQLCounter is the sum of the returned row counts, and the form closes when that sum
            ' is not negative. An exception anywhere above skips this step, so after logging the
            ' form stays open.
            If SQLCounter > -1 Then
                EditOccup.DefInstance.DialogAccepted = True
                Me.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
    Private Sub MoveOutTenantCompleted(ByVal Sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
End Class
