''' <summary>
''' Lists every purchase order in a grid and lets the user open, create or delete one.
''' LoadPurchaseOrders reads tblPurchaseOrder through AppState.PrimaryReader and, for each row,
''' looks up the customer name through AppState.SecondaryReader, so the two readers are open at the
''' same time. Clicking a PO number opens the shared PurchaseOrderForm instance, tagged with that
''' number. Button2 opens it tagged 0 with AppState.Version reset to 0. Deleting removes the order
''' and its items, then reloads the grid.
''' </summary>
Public Class ManagePurchaseOrder

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.MdiParent = Startup.DefInst
        Startup.DefInst.Show()

    End Sub


    Private Sub ManagePurchaseOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Places the child at the top-left corner of the MDI parent's client area.
            Me.Left = 0
            Me.Top = 0
            LoadPurchaseOrders()
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Friend Sub LoadPurchaseOrders()
        Dim custname As String
        Try
            custname = String.Empty
            ' Clearing first keeps a reload after a delete from adding rows a second time.
            DataGridView1.Rows.Clear()
            OleDbHelper.ExecuteReader("SELECT * FROM tblPurchaseOrder")
            ' A closed reader leaves the grid empty instead of raising an error.
            If Not AppState.PrimaryReader.IsClosed() Then
                While AppState.PrimaryReader.Read()
                    Dim row As New DataGridViewRow()
                    Dim newid As New DataGridViewLinkCell

                    ' The PO number must stay in column 0 as a link cell, because the click
                    ' handler and the delete handler both read column 0.
                    newid.Value = AppState.PrimaryReader("strPONumber").ToString()
                    row.Cells.Add(newid)
                    newid = Nothing

                    Dim custid As New DataGridViewTextBoxCell
                    custid.Value = AppState.PrimaryReader("Customer ID").ToString()
                    row.Cells.Add(custid)
                    custid = Nothing

                    ' Resetting the name for each row gives an order with no matching customer an
                    ' empty name rather than the previous row's name.
                    custname = String.Empty
                    ' The customer ID is appended to the SQL text exactly as stored.
                    OleDbHelper.ExecuteSecondaryReader("SELECT strCustName FROM tblCustomer WHERE strID = " & AppState.PrimaryReader("Customer ID").ToString)
                    If Not AppState.SecondaryReader.IsClosed() Then
                        ' If several customers match, the last name read is the one shown.
                        While AppState.SecondaryReader.Read
                            custname = AppState.SecondaryReader("strCustName").ToString()
                        End While
                        AppState.SecondaryReader.Close()
                    End If

                    Dim cn As New DataGridViewTextBoxCell
                    cn.Value = custname
                    row.Cells.Add(cn)
                    cn = Nothing

                    Dim date1 As New DataGridViewTextBoxCell
                    ' CDate parses the stored text. A value it cannot parse throws, which stops
                    ' the load and leaves only the rows already added.
                    date1.Value = Format(CDate(AppState.PrimaryReader("dateAdded").ToString), "MMM d, yyyy")
                    row.Cells.Add(date1)
                    date1 = Nothing

                    Dim date2 As New DataGridViewTextBoxCell
                    date2.Value = Format(CDate(AppState.PrimaryReader("dateRequired").ToString), "MMM d, yyyy")
                    row.Cells.Add(date2)
                    date2 = Nothing

                    ' The row's Tag holds the record's Auto_Id, while the link cell shows the PO
                    ' number.
                    row.Tag = AppState.PrimaryReader("Auto_Id").ToString()
                    DataGridView1.Rows.Add(row)
                    row = Nothing
                End While
                AppState.PrimaryReader.Close()
            End If
        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim frm As Form
        Try
            ' Only clicks on the PO number link column open the form.
            If e.ColumnIndex <> 0 Then
                Exit Sub
            End If
            For Each frm In Startup.DefInst.MdiChildren
                ' If the shared form is already an MDI child, it is brought forward, and its Tag
                ' keeps the order it is already showing.
                If (frm Is PurchaseOrderForm.GetInstance()) Then
                    MsgBox("Another Purchase Order form is already Open", MsgBoxStyle.Information)
                    frm.Show()
                    frm.Focus()
                    Exit Sub
                End If
            Next

            ' The form learns which order to show from its Tag, as the PO number text.
            PurchaseOrderForm.GetInstance().Tag = sender.CurrentCell.Value.ToString()
            PurchaseOrderForm.GetInstance().Show()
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
            AppState.Version = 0
            ' A Tag of 0 here, compared with a PO number from a grid click, is how the form is
            ' told to create a new order.
            PurchaseOrderForm.GetInstance().Tag = 0
            PurchaseOrderForm.GetInstance().Show()

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Dim msg As String
            msg = "This will DELETE the selected record.  Confirm Delete? " & _
                            DataGridView1.CurrentRow.Cells(0).Value.ToString & " DeletePurchaseOrderEntry "
            Select Case MsgBox(msg, MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
                Case MsgBoxResult.Yes
                    Dim Str As String = "DELETE FROM tblPurchaseOrder WHERE strPONumber = " & DataGridView1.CurrentRow.Cells(0).Value.ToString
                    OleDbHelper.ExecuteNonQuery(Str)
                    ' The items are deleted by the same PO number, so no item rows are left behind
                    ' for the removed order.
                    Str = "DELETE FROM tblPurchaseOrderItem WHERE strPONumber = " & DataGridView1.CurrentRow.Cells(0).Value.ToString
                    OleDbHelper.ExecuteNonQuery(Str)
                    ' Reloading rebuilds the whole grid, so the deleted order disappears from it.
                    LoadPurchaseOrders()
            End Select

        Catch ex As Exception
            ErrorLogger.LogException(ex, True)
        End Try
    End Sub

End Class
