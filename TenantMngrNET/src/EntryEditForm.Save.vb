' Edits one work order and its item lines. SaveRecord writes the form fields and the item list to
' the database through OleDbHelper, and reads query results back through the shared
' AppState.PrimaryReader. The item list is edited in memory first: LoadSelectedItem copies the
' selected row into the item inputs, and OnSaveClick either appends a row or overwrites the one at
' _editingIndex. EnableEditing and DeleteSelectedItem reset that index to -1. Choosing an
' inventory item loads its description and unit price and resets the quantities. Each routine
' catches its own exceptions and passes them to ErrorLogger.LogException, so a failure stops that
' routine instead of propagating.
Imports DevComponents.DotNetBar

Partial Friend NotInheritable Class EntryEditForm
    Inherits System.Windows.Forms.Form

#Region "Local Variables"

    ''' <summary>
    ''' -1 means the next OnSaveClick appends a new list row; any other value is the index of the
    ''' row it overwrites. LoadSelectedItem sets it to the selected row, and EnableEditing and
    ''' DeleteSelectedItem reset it to -1.
    ''' </summary>
    Private _editingIndex As Integer
#End Region

#Region "Routines"
    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a single-quoted SQL literal; for
    ''' example it's becomes it''s. Numbers, dates and the record id are concatenated without
    ''' passing through it.
    ''' </summary>
    Private Shared Function EscapeSql(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Saves in separate statements: duplicate check and insert for a new order, update of all
    ''' fields, delete of the item lines, then one insert per list row. Any failure returns False
    ''' with the earlier statements already run; a failed line insert does so once the later lines ran.
    ''' </summary>
    Private Function SaveRecord() As Boolean
        Try
            ' Set when the duplicate lookup returns any row; True refuses the save.
            Dim bNameOK As Boolean = False
            Dim lngPropertyId As Integer
            Dim s As String
            Dim iCount As Integer
            ' Records a failed line insert so the loop can still try every remaining row before
            ' the result is reported.
            Dim lineFailed As Boolean = False

            'Check for invalid entry
            If Trim(GetWorkOrderNum().Text) = "" Then
                ' An order number that is empty or only spaces stops the save before any statement
                ' runs.
                MsgBox(StringResolver.GetString(-780207206), MsgBoxStyle.Exclamation)
                Return False
            End If

            'Get the record Id from the tag property
            lngPropertyId = Me.Tag.ToString

            ' The id comes from the form's Tag, converted implicitly from its text to Integer, so
            ' a Tag whose text isn't a number throws and the save returns False. Zero marks a new
            ' order that must be inserted first.
            If lngPropertyId = 0 Then

                'Check whether such a code has been entered before
                OleDbHelper.ExecuteReader(StringResolver.GetString(-780141456) & EscapeSql(GetWorkOrderNum().Text) & StringResolver.GetString(-780210893))

                ' A closed reader means the lookup produced no result set, which is treated the
                ' same as no match.
                If AppState.PrimaryReader.IsClosed = False Then
                    While AppState.PrimaryReader.Read
                        MsgBox(StringResolver.GetString(-780141505) & GetWorkOrderNum().Text & StringResolver.GetString(-780141076), MsgBoxStyle.Information)
                        ' Each matching row shows the message, and a single row is enough to
                        ' refuse the number.
                        bNameOK = True
                    End While
                    AppState.PrimaryReader.Close()
                End If

                If bNameOK = True Then
                    Return False
                End If

                ' The new order is inserted with only its number; the full field set is written by
                ' the update below, which serves both new and existing orders.
                s = StringResolver.GetString(-780141128) & EscapeSql(GetWorkOrderNum().Text) & StringResolver.GetString(-780237242)

                ' A result of -1 from OleDbHelper.ExecuteNonQuery is taken as failure, here and at
                ' each later statement.
                If OleDbHelper.ExecuteNonQuery(s) = -1 Then
                    Return False
                End If

                'Check the newly added Id
                OleDbHelper.ExecuteReader(StringResolver.GetString(-780141456) & EscapeSql(GetWorkOrderNum().Text) & StringResolver.GetString(-780210893))

                ' The id of the row just inserted is read back by looking it up by order number.
                ' With several matching rows the last one read wins. With none, lngPropertyId
                ' stays 0, so the update and line statements below target id 0.
                If AppState.PrimaryReader.IsClosed = False Then
                    While AppState.PrimaryReader.Read
                        lngPropertyId = CInt(AppState.PrimaryReader.Item(StringResolver.GetString(-780141199)).ToString)
                    End While
                    AppState.PrimaryReader.Close()
                End If
            End If

            ' Builds the update text by appending one clause per field, each value placed between
            ' pieces resolved by StringResolver.
            s = StringResolver.GetString(-780141297)
            If GetUnitBox().SelectedIndex > -1 Then
                ' The unit text is taken from GetComboBox1 at the index chosen in GetUnitBox, so
                ' both lists must stay in the same order. With nothing selected, the clause is
                ' left out and that column keeps its stored value.
                s = s & StringResolver.GetString(-780141268) & EscapeSql(GetComboBox1().Items(GetUnitBox().SelectedIndex).ToString) & StringResolver.GetString(-780141250)
            End If
            s = s & StringResolver.GetString(-780143930) & EscapeSql(GetAddText1().Text) & StringResolver.GetString(-780143917)
            s = s & StringResolver.GetString(-780143912) & EscapeSql(GetCallAssignedTo().Text) & StringResolver.GetString(-780143917)
            ' SelectedItem is Nothing when no work type is chosen, and ToString on it throws. That
            ' ends the save with False after any insert of a new order has already run.
            s = s & StringResolver.GetString(-780143883) & EscapeSql(GetWorkTypeCombo().SelectedItem.ToString) & StringResolver.GetString(-780143917)
            ' Combo positions are stored as numbers, -1 when nothing is selected.
            s = s & StringResolver.GetString(-780144000) & GetAddCombo3().SelectedIndex.ToString & StringResolver.GetString(-780141250)
            s = s & StringResolver.GetString(-780143970) & GetAddCombo2().SelectedIndex.ToString & StringResolver.GetString(-780141250)
            ' Dates are written with DateTime.ToString, so their text follows the current culture.
            s = s & StringResolver.GetString(-780143954) & GetDateCalled().Value.ToString & StringResolver.GetString(-780143917)
            s = s & StringResolver.GetString(-780143941) & GetDateScheduled().Value.ToString & StringResolver.GetString(-780143917)
            s = s & StringResolver.GetString(-780144045) & GetDtStarted().Value.ToString & StringResolver.GetString(-780143917)
            s = s & StringResolver.GetString(-780144019) & GetDtEnded().Value.ToString & StringResolver.GetString(-780143917)
            s = s & StringResolver.GetString(-780144123) & EscapeSql(GetAddText11().Text) & StringResolver.GetString(-780143917)
            s = s & StringResolver.GetString(-780144110) & EscapeSql(GetAddText12().Text) & StringResolver.GetString(-780143917)
            ' CInt of a Boolean gives -1 for True and 0 for False, so a ticked box is stored as
            ' -1.
            s = s & StringResolver.GetString(-780144093) & CInt(GetPrintedCheck().Checked).ToString & StringResolver.GetString(-780141250)
            s = s & StringResolver.GetString(-780144080) & CInt(GetBillableCheck().Checked).ToString & StringResolver.GetString(-780141250)
            ' A blank amount leaves the clause out rather than writing an empty value.
            If GetWoAmountEdit().Text.Trim.ToString <> "" Then
                s = s & StringResolver.GetString(-780143666) & EscapeSql(GetWoAmountEdit().Text) & StringResolver.GetString(-780141250)
            End If
            s = s & StringResolver.GetString(-780143650) & EscapeSql(GetDescIssue().Text) & StringResolver.GetString(-780143917)
            s = s & StringResolver.GetString(-780143640) & EscapeSql(GetCompletedNotes().Text) & StringResolver.GetString(-780143917)
            s = s & StringResolver.GetString(-780143740) & GetDtLastPerformed().Value.ToString & StringResolver.GetString(-780143917)
            s = s & StringResolver.GetString(-780143716) & GetDoEveryCombo().SelectedIndex.ToString & StringResolver.GetString(-780141250)
            s = s & StringResolver.GetString(-780143699) & EscapeSql(GetWorkDone().Text) & StringResolver.GetString(-780210415)
            ' The id clause closes the statement and limits the update to this order.
            s = s & StringResolver.GetString(-780143801) & lngPropertyId.ToString

            If OleDbHelper.ExecuteNonQuery(s) = -1 Then
                Return False
            End If

            ' Removes every item line of this order before reinserting them from the list, so the
            ' list is the whole set. A line that fails to insert doesn't stop the lines after it;
            ' the save then returns False.
            s = StringResolver.GetString(-780143781) & lngPropertyId.ToString

            If OleDbHelper.ExecuteNonQuery(s) = -1 Then
                Return False
            End If

            ' Each row's name and its three subitems (unit price, estimated quantity and actual
            ' quantity, in the order OnSaveClick adds them) become one insert, together with the
            ' order id and number.
            For iCount = 0 To GetListView1().Items.Count - 1
                s = StringResolver.GetString(-780143855) & lngPropertyId.ToString & _
                    StringResolver.GetString(-780227896) & EscapeSql(GetWorkOrderNum().Text) & _
                    StringResolver.GetString(-780209602) & EscapeSql(GetListView1().Items(iCount).Text) & _
                    StringResolver.GetString(-780209962) & EscapeSql(GetListView1().Items(iCount).SubItems(1).Text) & _
                    StringResolver.GetString(-780214052) & EscapeSql(GetListView1().Items(iCount).SubItems(2).Text) & _
                    StringResolver.GetString(-780214052) & EscapeSql(GetListView1().Items(iCount).SubItems(3).Text) & _
                    StringResolver.GetString(-780217760)

                If OleDbHelper.ExecuteNonQuery(s) = -1 Then
                    lineFailed = True
                End If
            Next

            Return Not lineFailed
        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Enables the four item inputs on the form returned by GetInstance. It also sets _editingIndex
    ''' to -1, so the next OnSaveClick adds a row instead of overwriting one.
    ''' </summary>
    Friend Sub EnableEditing()
        Try
            GetInstance().GetEstimatedQuantityEdit().Enabled = True
            GetInstance().GetActualQuantityEdit().Enabled = True
            GetInstance().GetUnitPriceEdit().Enabled = True
            GetInstance().GetInventoryNameBox().Enabled = True
            GetInstance()._editingIndex = -1
        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the first selected list row into the item inputs and records its index in
    ''' _editingIndex for OnSaveClick. With no selection, the inputs are left as they are and the
    ''' index becomes -1.
    ''' </summary>
    Friend Sub LoadSelectedItem()
        Dim i, lngIndex As Integer
        Try
            lngIndex = -1

            'Find the selected item
            For i = 0 To GetInstance().GetListView1().Items.Count - 1
                If GetInstance().GetListView1().Items(i).Selected Then
                    lngIndex = i
                    Exit For
                End If
            Next

            If lngIndex > -1 Then
                GetInstance().GetEstimatedQuantityEdit().Enabled = True
                GetInstance().GetActualQuantityEdit().Enabled = True
                GetInstance().GetUnitPriceEdit().Enabled = True
                GetInstance().GetInventoryNameBox().Enabled = True
                ' Clearing first means a name with no match leaves nothing selected. Setting
                ' SelectedIndex raises SelectedIndexChanged, and OnListSelectionChanged then
                ' reloads the stored price and resets the quantities, which is why the row's own
                ' values are copied in only after this loop.
                GetInstance().GetInventoryNameBox().SelectedIndex = -1

                For i = 0 To GetInstance().GetInventoryNameBox().Items.Count - 1
                    If GetInstance().GetInventoryNameBox().Items(i).ToString = GetInstance().GetListView1().Items(lngIndex).Text Then
                        GetInstance().GetInventoryNameBox().SelectedIndex = i
                        Exit For
                    End If
                Next

                GetInstance().GetUnitPriceEdit().Text = GetInstance().GetListView1().Items(lngIndex).SubItems(1).Text.ToString
                GetInstance().GetEstimatedQuantityEdit().Text = GetInstance().GetListView1().Items(lngIndex).SubItems(2).Text.ToString
                GetInstance().GetActualQuantityEdit().Text = GetInstance().GetListView1().Items(lngIndex).SubItems(3).Text.ToString

                ' Any non-empty text compares greater than an empty string, so the price is
                ' recomputed as quantity times unit price; for example 3 at 2.50 gives 7.50 before
                ' formatting. Non-numeric text makes CDec throw, and _editingIndex then keeps its
                ' earlier value because its assignment is skipped.
                If GetInstance().GetActualQuantityEdit().Text.Trim > "" Then
                    GetInstance().GetActualPriceEdit().Text = Format(CDec(GetInstance().GetActualQuantityEdit().Text) * CDec(GetInstance().GetUnitPriceEdit().Text), StringResolver.GetString(-780207652))
                End If

                If GetInstance().GetEstimatedQuantityEdit().Text.Trim > "" Then
                    GetInstance().GetEstimatedPriceEdit().Text = Format(CDec(GetInstance().GetEstimatedQuantityEdit().Text) * CDec(GetInstance().GetUnitPriceEdit().Text), StringResolver.GetString(-780207652))
                End If
            End If

            GetInstance()._editingIndex = lngIndex
        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub

    Friend Sub DeleteSelectedItem()
        Dim i, lngIndex As Integer
        Try
            lngIndex = -1

            'Find the selected item
            For i = 0 To GetInstance().GetListView1().Items.Count - 1
                If GetInstance().GetListView1().Items(i).Selected Then
                    lngIndex = i
                    Exit For
                End If
            Next

            ' The row is removed only after a Yes answer. RemoveAt uses i, which still equals
            ' lngIndex because Exit For left the loop at that row.
            If lngIndex > -1 Then
                If MsgBox(StringResolver.GetString(-780148585) & GetInstance().GetListView1().Items(lngIndex).Text & StringResolver.GetString(-780237264), _
                    MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    'Delete item
                    GetInstance().GetListView1().Items.RemoveAt(i)
                End If
            End If

            ' Reset whether or not a row was removed, so a later OnSaveClick appends a row instead
            ' of writing to an index that may now point at another row or past the end.
            GetInstance()._editingIndex = -1
        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub

    Public Sub ShowContextMenu()
        Try
            ' The menu is fetched by key from the DotNetBar manager of the startup form and cast
            ' to ButtonItem. A missing key gives Nothing, and the popup call then throws, which is
            ' only logged.
            Dim cmMenu As ButtonItem = CType(TenantMngr.NET.Startup.DefInst.GetDotNetBarManager1().ContextMenus(StringResolver.GetString(-780144476)), ButtonItem)
            'the context menu is shown on the location of the mouse cursor
            cmMenu.Displayed = False
            CType(cmMenu, PopupItem).PopupMenu(System.Windows.Forms.Control.MousePosition)
        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub
#End Region

#Region "Event Procedures"
    ''' <summary>
    ''' Builds a candidate order number from the current time, a separator and a random part;
    ''' Random.Next(999999) yields 0 through 999998. Uniqueness isn't checked here; SaveRecord's
    ''' duplicate lookup checks it for new orders.
    ''' </summary>
    Private Sub OnGenerateIdClick(ByVal sender As Object, ByVal e As EventArgs) Handles GenerateNumberButton.Click
        Dim rnd As Random
        Try
            rnd = New Random

            'Generate the code
            GetWorkOrderNum().Text = Format(Now, StringResolver.GetString(-780144512)) & StringResolver.GetString(-780223739) & rnd.Next(999999).ToString(StringResolver.GetString(-780144493))
        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' -1 occurs when the selection is cleared, as LoadSelectedItem does, and then there is nothing
    ''' to look up.
    ''' </summary>
    Private Sub OnListSelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles InventoryNameBox.SelectedIndexChanged
        Try
            If GetInventoryNameBox().SelectedIndex = -1 Then
                Exit Sub
            End If

            ' The inventory id is taken from GetInventoryIdBox at the same index as the chosen
            ' name, so the two boxes must list their items in the same order.
            OleDbHelper.ExecuteReader(StringResolver.GetString(-780264629) & GetInventoryIdBox().Items(GetInventoryNameBox().SelectedIndex).ToString)

            If AppState.PrimaryReader.IsClosed = False Then
                ' With several rows, the last one read sets the description and price.
                While AppState.PrimaryReader.Read
                    GetItemDescBox().Text = AppState.PrimaryReader.Item(StringResolver.GetString(-780227964)).ToString
                    GetUnitPriceEdit().Text = Format(CDec(AppState.PrimaryReader.Item(StringResolver.GetString(-780264667)).ToString), StringResolver.GetString(-780207652))
                End While
                AppState.PrimaryReader.Close()
            End If

            ' Both quantities are reset to the same resolved default and the prices recomputed as
            ' unit price times quantity. An empty or non-numeric unit price makes CDec throw,
            ' which is logged.
            GetEstimatedQuantityEdit().Text = StringResolver.GetString(-780209161)
            GetActualQuantityEdit().Text = StringResolver.GetString(-780209161)
            GetEstimatedPriceEdit().Text = Format(CDec(GetUnitPriceEdit().Text) * CDec(GetEstimatedQuantityEdit().Text), StringResolver.GetString(-780207652))
            GetActualPriceEdit().Text = Format(CDec(GetUnitPriceEdit().Text) * CDec(GetActualQuantityEdit().Text), StringResolver.GetString(-780207652))
        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Any mouse button pressed on the list opens the context menu, not only the right one.
    ''' </summary>
    Private Sub OnListMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDown
        Try
            ShowContextMenu()
        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub

    Private Sub OnSaveClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' -1 appends a new row; otherwise the row at _editingIndex is overwritten. With no
            ' inventory name selected, SelectedItem is Nothing and ToString throws, so nothing is
            ' saved and the fields aren't cleared.
            If _editingIndex = -1 Then
                Dim objItem As New ListViewItem

                objItem.Text = Me.GetInventoryNameBox().SelectedItem.ToString()
                ' The subitem order here (unit price, then estimated quantity, then actual
                ' quantity) is the order SaveRecord and LoadSelectedItem read back by position.
                objItem.SubItems.Add(Me.GetUnitPriceEdit().Text)
                objItem.SubItems.Add(Me.GetEstimatedQuantityEdit().Text)
                objItem.SubItems.Add(Me.GetActualQuantityEdit().Text)

                Me.GetListView1().Items.Add(objItem)
                objItem = Nothing
            Else
                'Edit the selected item instead
                Me.GetListView1().Items(_editingIndex).Text = Me.GetInventoryNameBox().SelectedItem.ToString()
                Me.GetListView1().Items(_editingIndex).SubItems(1).Text = Me.GetUnitPriceEdit().Text
                Me.GetListView1().Items(_editingIndex).SubItems(2).Text = Me.GetEstimatedQuantityEdit().Text
                Me.GetListView1().Items(_editingIndex).SubItems(3).Text = Me.GetActualQuantityEdit().Text
            End If

            ClearFields()
        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub

    Private Sub OnResetClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ClearFields()
        Catch Ex As Exception
            ErrorLogger.LogException(Ex, True)
        End Try
    End Sub
#End Region

End Class
