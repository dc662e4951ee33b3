''' <summary>
''' An MDI child form that lists inventory records in a grid and lets the user open one, add one or
''' delete one. On load it moves to the parent's top-left corner and fills the grid.
''' LoadInventoryRows reads tblInventory through the shared primary reader, and for each record it
''' runs a second query on the shared secondary reader to look up the supplier's name. Each row's
''' Tag holds its InventoryID, and clicking the product link passes that ID to AccountSetup through
''' its Tag. After a delete the grid is rebuilt.
''' </summary>
Public Class ManageInventory
#Region "New"
    Public Sub New()
        InitializeComponent()
        ' Making this form a child of the Startup instance, then showing that parent, gives the
        ' child a visible container.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()
    End Sub
#End Region

#Region "GetList"
    Private Sub GetList(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Left = 0
            Me.Top = 0
            LoadInventoryRows()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try

    End Sub


    Friend Sub LoadInventoryRows()
        Try
            Dim SupplierStr As String = String.Empty
            Dim aRow As DataGridViewRow

            Dim ProductCell As DataGridViewLinkCell
            Dim cell As DataGridViewTextBoxCell

            ' Clearing first keeps a reload, such as the one after a delete, from appending
            ' duplicate rows.
            Me.InventoryGrid.Rows.Clear()
            OleDbHelper.ExecuteReader("Select * from tblInventory")
            ' When the primary reader comes back closed, nothing is added and the grid stays
            ' empty.
            If Not AppState.PrimaryReader.IsClosed = True Then
                While AppState.PrimaryReader.Read
                    aRow = New DataGridViewRow

                    ProductCell = New DataGridViewLinkCell
                    ProductCell.Value = AppState.PrimaryReader("ProductName").ToString
                    aRow.Cells.Add(ProductCell)
                    ProductCell = Nothing

                    cell = New DataGridViewTextBoxCell
                    cell.Value = AppState.PrimaryReader("Category").ToString
                    aRow.Cells.Add(cell)
                    cell = Nothing

                    ' Reset for each row so that a supplier ID with no match gives an empty cell
                    ' instead of the previous row's name.
                    SupplierStr = String.Empty
                    OleDbHelper.ExecuteSecondaryReader("select * from tblSupplier where SupplierID=" & AppState.PrimaryReader("Supplier").ToString)
                    If Not AppState.SecondaryReader.IsClosed = True Then
                        ' If several supplier rows match, the last name read is the one kept.
                        While AppState.SecondaryReader.Read
                            SupplierStr = AppState.SecondaryReader("SupplierName").ToString
                        End While
                        ' Closed inside the loop because the next inventory row runs its own
                        ' lookup through the same shared reader.
                        AppState.SecondaryReader.Close()
                    End If

                    cell = New DataGridViewTextBoxCell
                    cell.Value = SupplierStr
                    aRow.Cells.Add(cell)
                    cell = Nothing

                    cell = New DataGridViewTextBoxCell
                    cell.Value = AppState.PrimaryReader("Description").ToString
                    aRow.Cells.Add(cell)
                    cell = Nothing

                    cell = New DataGridViewTextBoxCell
                    ' The quantity goes through Decimal and is shown with thousands separators and
                    ' no decimals, so "1234.6" displays as "1,235". Empty or non-numeric text
                    ' throws, which ends the load, and the rows added so far remain.
                    cell.Value = Format(CDec(AppState.PrimaryReader("Quantity").ToString), "#,0")
                    aRow.Cells.Add(cell)
                    cell = Nothing

                    ' The InventoryID string is kept on the row so the click handler can pass it
                    ' on without another query.
                    aRow.Tag = AppState.PrimaryReader("InventoryID").ToString
                    Me.InventoryGrid.Rows.Add(aRow)
                    aRow = Nothing
                End While
                AppState.PrimaryReader.Close()
            End If

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

#End Region

#Region "Datagrid Events"

    Private Sub DataGridViewCellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles InventoryGrid.CellContentClick
        Try
            ' Only the product link column, index 0, opens a record.
            If Not e.ColumnIndex = 0 Then Exit Sub
            ' If AccountSetup is already an MDI child, it is brought forward and its Tag is left
            ' unchanged, so the record already open is not replaced.
            For Each m_Child As Form In DirectCast(Startup.DefInst, Form).MdiChildren
                If m_Child Is AccountSetup.DefInst Then
                    MsgBox("Inventory Window already Open", MsgBoxStyle.Information)
                    m_Child.Show()
                    m_Child.Focus()
                    Exit Sub
                End If
            Next


            AccountSetup.DefInst.Tag = sender.currentrow.Tag.ToString
            AccountSetup.DefInst.Show()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub
#End Region

#Region "Toolbar Events"
    Private Sub ButtonRight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRight.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ButtonCenter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCenter.Click
        Try
            ' Unlike a grid click, this sets Tag to the number 0 instead of a row's InventoryID
            ' string.
            AccountSetup.DefInst.Tag = 0
            AccountSetup.DefInst.Show()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub ButtonLeft_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonLeft.Click
        Try

            ' The product name from column 0 of the current row identifies the record to delete.
            Dim msg As String = "Are you sure you want to delete " & InventoryGrid.CurrentRow.Cells(0).Value.ToString & " from Inventory"

            If MsgBox(msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Quotes are doubled so that a name like Baker's Mix matches as 'Baker''s Mix'.
                ' Every inventory row with that product name is removed, not only the selected
                ' one.
                Dim sql As String = "Delete * from tblInventory where ProductName='" & InventoryGrid.CurrentRow.Cells(0).Value.ToString.Replace("'", "''") & "'"
                OleDbHelper.ExecuteNonQuery(sql)
                LoadInventoryRows()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

#End Region

End Class
