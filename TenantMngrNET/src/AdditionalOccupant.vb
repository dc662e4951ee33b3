''' <summary>
''' Lets the user edit the additional occupants held in the second list view of EditOccup's default
''' instance, using a grid with one row per occupant. On load, each list item becomes a grid row:
''' its text, its second subitem, and a relationship combo cell set to its third subitem. Button2
''' rebuilds that list view from the grid and closes the form. CloseButton closes without touching
''' the list, so grid edits are dropped. Any exception is passed to ErrorLogger.LogException with
''' True.
''' </summary>
Public Class AdditionalOccupant

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim li As ListViewItem
            Dim strText As String

            ' The list is emptied first, so the grid replaces the occupants rather than adding to
            ' them.
            EditOccup.DefInstance.GetListView2.Items.Clear()
            ' Rows whose first cell is blank or only spaces, such as an empty new row, are left
            ' out of the rebuilt list.
            For i As Integer = 0 To Me.OccupantGrid.RowCount - 1
                If Not Trim(Convert.ToString(Me.OccupantGrid.Rows(i).Cells(0).Value)) = String.Empty And Not Trim(Convert.ToString(Me.OccupantGrid.Rows(i).Cells(0).Value)) = String.Empty Then
                    li = New ListViewItem
                    ' Convert.ToString turns a Nothing cell into an empty string, so an unfilled
                    ' cell becomes an empty subitem instead of raising an error.
                    strText = Convert.ToString(Me.OccupantGrid.Rows(i).Cells(0).Value)
                    li.Text = strText
                    strText = Convert.ToString(Me.OccupantGrid.Rows(i).Cells(1).Value)
                    li.SubItems.Add(strText)
                    strText = Convert.ToString(Me.OccupantGrid.Rows(i).Cells(2).Value)
                    li.SubItems.Add(strText)

                    EditOccup.DefInstance.GetListView2.Items.Add(li)
                    li = Nothing
                End If
            Next
            ' The form closes only once the list is fully rebuilt; if an exception is logged, it
            ' stays open.
            Me.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub AdditionalOccupant_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim row As DataGridViewRow
            Dim tcell As DataGridViewTextBoxCell
            Dim ccell As DataGridViewComboBoxCell

            ' Clearing first means loading again does not duplicate rows.
            Me.OccupantGrid.Rows.Clear()
            For i As Integer = 0 To EditOccup.DefInstance.GetListView2.Items.Count - 1
                row = New DataGridViewRow
                tcell = New DataGridViewTextBoxCell
                tcell.Value = EditOccup.DefInstance.GetListView2.Items.Item(i).Text
                row.Cells.Add(tcell)

                tcell = Nothing
                tcell = New DataGridViewTextBoxCell
                ' Each list item needs at least three subitems; with fewer, the error is logged
                ' and the grid keeps only the rows added so far.
                tcell.Value = EditOccup.DefInstance.GetListView2.Items.Item(i).SubItems(1).Text
                row.Cells.Add(tcell)

                tcell = Nothing
                ccell = New DataGridViewComboBoxCell
                ccell.Items.Add("Sparouse")
                ccell.Items.Add("Son")
                ccell.Items.Add("Daughter")
                ccell.Items.Add("Stepson")
                ccell.Items.Add("Stepdaughter")
                ccell.Items.Add("Nephew")
                ccell.Items.Add("Niece")
                ccell.Items.Add("Uncle")
                ccell.Items.Add("Aunt")
                ccell.Items.Add("Cousin")
                ' The stored relationship text becomes the cell's value, beside the ten fixed
                ' choices added above.
                ccell.Value = EditOccup.DefInstance.GetListView2.Items.Item(i).SubItems(2).Text
                row.Cells.Add(ccell)

                ccell = Nothing

                Me.OccupantGrid.Rows.Add(row)
                row = Nothing
            Next i


        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OccupantGrid.CellValueChanged
        ' An age already stored as an Integer is left alone: setting it again would raise this
        ' event again without end on a runtime that raises it for an equal value.
        If Me.OccupantGrid.Columns(e.ColumnIndex).Name = "Age" AndAlso TypeOf Me.OccupantGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value IsNot Integer Then
            If e IsNot Nothing Then
                ' For example, "42" is stored as Integer 42, and the event that raises is stopped
                ' by the Integer check. "abc" shows the message and stores "0", which the next
                ' event turns into 0.
                If Not Me.OccupantGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value Is Nothing And Not Trim(Me.OccupantGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString) = String.Empty Then
                    Try
                        Me.OccupantGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = Integer.Parse(Me.OccupantGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString)
                    Catch ex As FormatException
                        MsgBox("Please enter only numbers.")
                        Me.OccupantGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "0"
                    End Try
                ElseIf Not Me.OccupantGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value Is Nothing And Trim(Me.OccupantGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString) = String.Empty Then
                    ' A blank or spaces-only age becomes "0", which the next event then stores as
                    ' Integer 0.
                    Me.OccupantGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = "0"
                End If
            End If
        End If
    End Sub
End Class
