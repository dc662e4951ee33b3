''' <summary>
''' Lists work orders in an MDI child window and lets the user open, add, filter and delete them.
''' LoadOrders builds one SQL query from the routine and date-range controls and reads it through
''' the shared AppState.PrimaryReader. For each order it runs a second query on
''' AppState.SecondaryReader to fill the property column. The _includeClosed field keeps the choice
''' made by Button4 and Button5, so a reload after a delete uses the same filtering. Opening and
''' adding both go through the single EntryEditForm instance, whose Tag receives the work order ID
''' or 0.
''' </summary>
Public Class ManageWorkOrder

    ''' <summary>
    ''' Passed to LoadOrders as ShowFinished. When False the query gets no WHERE clause, so the
    ''' routine and date controls have no effect. It is set by Load, Button4 and Button5.
    ''' </summary>
    Friend _includeClosed As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' Parents this form to the main window and shows that window, so the child has a visible
        ' container.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub

    Private Sub ManageWorkOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            ' Places the form at the top-left of the MDI area, sets both date bounds to now and
            ' loads the list with filters off.
            Me.Left = 0
            Me.Top = 0
            DateCalled.Value = Now
            DateTimePicker1.Value = Now
            _includeClosed = False
            LoadOrders(_includeClosed)


        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try


    End Sub


    ''' <summary>
    ''' Rebuilds the grid from scratch: it clears the rows, runs the query and adds one row per
    ''' order. Each row's cells come in a fixed order (ID link, property text, routine, called date,
    ''' do-not-exceed date). CellContentClick and Button3 rely on that order because they read the
    ''' ID from cell 0.
    ''' </summary>
    Friend Sub LoadOrders(ByVal ShowFinished As Boolean)
        Try
            Dim _Company As String = String.Empty

            DataGridView1.Rows.Clear()

            Dim _Sql As String = "SELECT Workorders.WorkOrderID, Workorders.taken, Workorders.PropertyID, Workorders.LastIntHist, Workorders.RoutineCode, Workorders.DateCreated, Workorders.DoNotExceed, Contacts.Company, Workorders.Finished, Workorders.Called, Workorders.Printed  FROM Workorders INNER JOIN Contacts ON Workorders.ClientContactID = Contacts.ContactID "

            If ShowFinished Then
                ' Maps the filter combo's index to a WHERE clause. Index 0, or any index outside 1
                ' to 9, adds nothing. Index 8 matches orders whose Finished value equals today
                ' formatted as MM/dd/yyyy.
                Select Case RoutineFilterCombo.SelectedIndex.ToString()
                    Case Is = "0" 'Filter None' 

                    Case Is = "1" 'Filter RoutineA
                        _Sql += "WHERE RoutineCode = 'Routine A'"
                    Case Is = "2" 'Filter B     
                        _Sql += "WHERE RoutineCode = 'Routine B'"
                    Case Is = "3" 'Filter C 
                        _Sql += "WHERE RoutineCode = 'Routine C'"
                    Case Is = "4" 'Filter D 
                        _Sql += "WHERE RoutineCode = 'Routine D'"

                    Case Is = "5" 'Filter 1 
                        _Sql += "WHERE RoutineCode = 'Routine 1'"
                    Case Is = "6" 'Filter 2 
                        _Sql += "WHERE RoutineCode = 'Routine 2'"
                    Case Is = "7" 'Filter 3 
                        _Sql += "WHERE RoutineCode = 'Routine 3'"

                    Case Is = "8" 'Filter Finished 
                        _Sql += "WHERE Workorders.Finished = " & "'" & Format(Now(), "MM/dd/yyyy").ToString & "'"
                    Case Is = "9" 'Filter 12
                        _Sql += "WHERE RoutineCode = 'Routine 12'"
                End Select

                ' The base query contains no WHERE, so IndexOf is above 0 only after a routine
                ' filter was added, and the date clause is then joined with AND. For example,
                ' routine index 1 with ComboBox1 index 1 gives "WHERE RoutineCode = 'Routine A'
                ' AND Workorders.Called between 'from' and 'to'".
                If DateCalled.Enabled = True Then
                    If _Sql.IndexOf("WHERE") > 0 Then
                        _Sql += " AND "
                    Else
                        _Sql += " WHERE "
                    End If

                    ' ComboBox1 picks which date column the picker range applies to: 1 is Called,
                    ' 2 is Printed and 3 is Finished. BETWEEN includes both end dates.
                    If ComboBox1.SelectedIndex = 1 Then
                        _Sql += "Workorders.Called between '" & Format(CDate(Me.DateCalled.Text), "MM/dd/yyyy") & "' and '" & Format(CDate(Me.DateTimePicker1.Text), "MM/dd/yyyy") & "'"
                    ElseIf ComboBox1.SelectedIndex = 2 Then
                        _Sql += "Workorders.Printed between '" & Format(CDate(Me.DateCalled.Text), "MM/dd/yyyy") & "' and '" & Format(CDate(Me.DateTimePicker1.Text), "MM/dd/yyyy") & "'"
                    ElseIf ComboBox1.SelectedIndex = 3 Then
                        _Sql += "Workorders.Finished between '" & Format(CDate(Me.DateCalled.Text), "MM/dd/yyyy") & "' and '" & Format(CDate(Me.DateTimePicker1.Text), "MM/dd/yyyy") & "'"
                    End If

                End If
            End If

            _Sql += " ORDER BY Workorders.ClientContactID, Workorders.PropertyID"

            ' ExecuteReader leaves its result in AppState.PrimaryReader. The IsClosed check skips
            ' the row loop when no open reader was produced.
            OleDbHelper.ExecuteReader(_Sql)
            If Not AppState.PrimaryReader.IsClosed Then
                Do While AppState.PrimaryReader.Read
                    ' add a grid line
                    Dim dgl As DataGridViewRow = New DataGridViewRow()
                    '    To add a datagrid with link cell
                    Dim _linkCell As New DataGridViewLinkCell()
                    _linkCell.Value = AppState.PrimaryReader("WorkOrderID").ToString()
                    'add the link cell to the datagrid
                    dgl.Cells.Add(_linkCell)
                    _linkCell = Nothing

                    'add a text cell (Company Name)
                    _Company = String.Empty

                    ' Only a positive PropertyID triggers the lookup; otherwise the property cell
                    ' stays empty. The lookup matches contacts.ContactID to this PropertyID. If
                    ' several rows come back, the last one read wins.
                    If CInt(AppState.PrimaryReader("PropertyID").ToString()) > 0 Then

                        OleDbHelper.ExecuteSecondaryReader("Select PropertyID, PropGuid from contacts where ContactID = " & AppState.PrimaryReader("PropertyID").ToString())
                        If Not AppState.SecondaryReader.IsClosed Then
                            Do While AppState.SecondaryReader.Read
                                _Company = AppState.SecondaryReader("PropertyID").ToString & "  " & AppState.SecondaryReader("PropGuid").ToString()
                            Loop
                            ' Closed inside the row loop, so the secondary reader is released
                            ' before the next order's lookup.
                            AppState.SecondaryReader.Close()
                        End If
                    End If

                    Dim _textCell As New DataGridViewTextBoxCell()
                    _textCell.Value = _Company
                    dgl.Cells.Add(_textCell)
                    _textCell = Nothing

                    'add a text cell (routine type)
                    _textCell = New DataGridViewTextBoxCell()
                    _textCell.Value = AppState.PrimaryReader("RoutineCode").ToString()
                    dgl.Cells.Add(_textCell)
                    _textCell = Nothing

                    'add a text cell (Called date)
                    _textCell = New DataGridViewTextBoxCell()
                    _textCell.Value = Format(CDate(AppState.PrimaryReader("Called").ToString()), "MM/dd/yyyy")
                    dgl.Cells.Add(_textCell)
                    _textCell = Nothing

                    'add a text cell (Do Not Exceed date)
                    _textCell = New DataGridViewTextBoxCell()
                    _textCell.Value = Format(CDate(AppState.PrimaryReader("DoNotExceed").ToString()), "MM/dd/yyyy")

                    dgl.Cells.Add(_textCell)
                    _textCell = Nothing

                    dgl.Tag = AppState.PrimaryReader("WorkOrderID").ToString()

                    'add the grid line to the datagridview
                    DataGridView1.Rows.Add(dgl)
                    dgl = Nothing

                Loop
                ' Closes the shared primary reader once every row has been added.
                AppState.PrimaryReader.Close()
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            ' Only the link column opens an order; clicks on any other cell are ignored.
            If Not (e.ColumnIndex = 0) Then Exit Sub

            Dim ManageWo As Form
            ' Searches the main window's children for the single EntryEditForm instance. If it is
            ' already open, it is brought forward rather than given a new Tag, so the order it is
            ' showing is not replaced.
            For Each ManageWo In Startup.DefInst.MdiChildren
                If ManageWo Is EntryEditForm.GetInstance() Then
                    MsgBox("Window is already open; only one can be used at a time.", MsgBoxStyle.Information)
                    ManageWo.Show()
                    ManageWo.Focus()
                    Exit Sub
                End If
            Next

            ' The clicked link cell holds the work order ID, which is handed to the edit form
            ' through its Tag.
            EntryEditForm.GetInstance().Tag = sender.CurrentCell.Value.ToString
            EntryEditForm.GetInstance().Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Resets AppState.Version and passes 0 as the Tag in place of a work order ID.
            AppState.Version = 0
            EntryEditForm.GetInstance().Tag = 0
            EntryEditForm.GetInstance().Show()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try


            Dim PrintWorkOrderMsgBox As String = "Print Work Order " + Me.DataGridView1.CurrentRow.Cells(0).Value.ToString + " ?"
            ' On Yes, deletes the selected order's Workorders row and then its WorkOrderScope
            ' rows, both keyed by the ID in cell 0. It then reloads the grid with the current
            ' _includeClosed setting.
            If MsgBox(PrintWorkOrderMsgBox, MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then

                Dim _StrSql As String = "DELETE FROM Workorders WHERE Workorders.WorkOrderID = " & Me.DataGridView1.CurrentRow.Cells(0).Value.ToString
                OleDbHelper.ExecuteNonQuery(_StrSql)

                _StrSql = "DELETE FROM WorkOrderScope WHERE WorkOrderScope.WorkOrderNumID = " & Me.DataGridView1.CurrentRow.Cells(0).Value.ToString

                OleDbHelper.ExecuteNonQuery(_StrSql)

                LoadOrders(_includeClosed)
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Turns on the routine and date filters and reloads the grid.
            _includeClosed = True
            LoadOrders(_includeClosed)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            ' Turns the filters off and reloads the full list.
            _includeClosed = False
            LoadOrders(_includeClosed)
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Try
            ' Index 0 disables both date pickers, which makes LoadOrders skip the date clause; any
            ' higher index enables them.
            If ComboBox1.SelectedIndex > 0 Then
                DateCalled.Enabled = True
                DateTimePicker1.Enabled = True
            Else
                DateCalled.Enabled = False
                DateTimePicker1.Enabled = False
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try


    End Sub
End Class
